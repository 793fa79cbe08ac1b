' Represents one row of the employee table: it exposes the row's action buttons, its selection
' radio button and one FieldValueLiteral per displayed employee field, each found by string ID
' through MiscUtils.FindControlRecursively on every read. GetRecord narrows the base GetRecordData
' result to EmployeeRecord. EmployeeTableControl calls it through GetSelectedRecord and receives
' arrays of these rows from GetRecordControls. As in the table, the constructor runs the base
' constructor and then AddSpecialEventHookUps, and Page is shadowed to hand back a BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.Common

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports GalveTor.Business
Imports GalveTor.Data
Imports BaseClasses.Resources

#End Region

  
Namespace UI.Controls.ShowEmployeeTablePage

#Region "Section 1: Do not modify this section."
  
''' <summary>
''' ToolboxData gives the tag the designer inserts, and PersistChildren(True) makes ASP.NET treat
''' nested markup as child controls rather than as properties.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EmployeeTableControlRecordControl runat=server></{0}:EmployeeTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EmployeeTableControlRecordControl
        Inherits BaseApplicationRecordControl
#End Region

#Region "Section 2: You may customize the code in this section."

    ''' <summary>
    ''' The implicit MyBase.New() runs first, so base row-control setup is done before
    ''' AddSpecialEventHookUps.
    ''' </summary>
    Public Sub New()
      
      ' Binds to this class's Shadows method below, not to any base member of the same name.
      AddSpecialEventHookUps

    End Sub
    
    ''' <summary>
    ''' Empty, so a new row control wires no extra handlers. Child controls from markup are added
    ''' after construction, so handlers on them need a later point than the constructor.
    ''' </summary>
    Public Shadows Sub AddSpecialEventHookUps()
      
    End Sub
    
#End Region

#Region "Section 3: Do not modify this section."

#Region "Control Events"
  
    
    ''' <summary>
    ''' Row buttons are typed as the concrete ImageButton, unlike the table's toolbar buttons, which
    ''' go through IThemeButton, so the markup control under this ID must be an ImageButton or
    ''' derive from it.
    ''' </summary>
    Public ReadOnly Property EmployeeRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property

    
    ''' <summary>
    ''' Each row holds its own view and edit buttons, and the lookup starts from this row (Me), so
    ''' each row control resolves the button inside its own row.
    ''' </summary>
    Public ReadOnly Property EmployeeRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property

    
    ''' <summary>
    ''' The per-row selection control is typed as TableControlRadioButton, so a plain radio button
    ''' under this ID would fail the cast with InvalidCastException.
    ''' </summary>
    Public ReadOnly Property EmployeeRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
      End Get
    End Property

#End Region

#Region "Protected Properties"
    
    ''' <summary>
    ''' If the lookup yields Nothing, CType passes Nothing through, and a control of another type
    ''' throws InvalidCastException. Each ID pairs with a heading in EmployeeTableControl named with
    ''' a Label suffix: EmployeeNo pairs with EmployeeNoLabel.
    ''' </summary>
    Public ReadOnly Property EmployeeNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          ' Must equal the markup ID, because renaming either side alone breaks this property.
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' The heading counterpart is FullNameLabel1, with the 1, while this value control keeps the
    ''' plain ID FullName.
    ''' </summary>
    Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property HireStartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property HireEndDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property SocialSecurityNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property DriverLicenseNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property HealthCareNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' CurrentPositionID is the ID as it stands; this class only locates the control and does
    ''' nothing with the value it shows.
    ''' </summary>
    Public ReadOnly Property CurrentPositionID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property WageType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' Shown as a FieldValueLiteral even though its heading NotesLabel is a plain Literal, because
    ''' the value and heading types are chosen independently.
    ''' </summary>
    Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property BloodType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' Hobbys is the ID as it stands in markup and in HobbysLabel, so keep the spelling identical
    ''' on both sides.
    ''' </summary>
    Public ReadOnly Property Hobbys() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hobbys"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' State is only this property's name for the control with ID State.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property OfficePhone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property PhoneExt() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExt"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' The emergency contact fields follow the same ID-to-property pattern, and EmergencyPhone1 and
    ''' EmergencyPhone2 carry the numeral in their IDs.
    ''' </summary>
    Public ReadOnly Property EmergencyContactName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property EmergencyPhone1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property EmergencyPhone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property EmergencyNote() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNote"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' Explanation1 and Explanation2 are distinct IDs, so swapping the strings would swap which
    ''' value each property returns.
    ''' </summary>
    Public ReadOnly Property Explanation1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property Explanation2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    Public ReadOnly Property MedicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      
    
    ''' <summary>
    ''' Adding a column in this pattern means a value property here, a heading property in
    ''' EmployeeTableControl, and matching IDs in markup.
    ''' </summary>
    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
          
          Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    
        End Get
    End Property
      

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Overloads adds this typed accessor alongside the base members. It passes readWrite unchanged
    ''' to GetRecordData and casts the result to EmployeeRecord, returning Nothing if the base
    ''' returns Nothing and throwing InvalidCastException if the row is bound to another record
    ''' type.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeRecord
        ' EmployeeTableControl.GetSelectedRecord calls this only after checking that the row
        ' control is not Nothing.
        Return CType(MyBase.GetRecordData(readWrite), GalveTor.Business.EmployeeRecord)
    End Function

    ''' <summary>
    ''' Same Shadows pattern as the table, so code here gets a BasePage with no cast. It returns
    ''' Nothing before the control joins a page and throws InvalidCastException if the page is not a
    ''' BasePage, while callers holding a base-typed reference still reach the base Page.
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
