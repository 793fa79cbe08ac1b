' Gives code-behind typed access to the parts of an equipment table: toolbar buttons, search box,
' filter drop-downs, pagination and column headers. Each part is found by its ID through a
' recursive search of this control's subtree. The table rows are separate record controls.
' GetRecordControls collects all of them, while GetSelectedRecordControl and GetSelectedRecord
' narrow to the row the user selected and then read its record. No state is kept in fields, so
' every member reflects the control tree at the moment it is called, and the children must already
' exist before these members are used.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports BaseClasses.Utils
Imports CyveNia.Business



#End Region


Namespace UI.Controls.AddCustomerPage


''' <summary>
''' PersistChildren(True) makes nested markup inside the tag become child controls, which the
''' recursive lookups below rely on. ToolboxData gives the tag the designer inserts.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:EquipmentTableControl runat=server></{0}:EquipmentTableControl>")> _
Public Class EquipmentTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Runs the hook-up routine once per instance, at construction time, before the control is
        ''' placed in the page tree.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps
        End Sub 'New

        ''' <summary>
        ''' Contains no statements, so calling it adds no handlers. Anything added here runs from
        ''' the constructor, when the Page property is still Nothing.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            'Add special event handlers specified in the Metadata
        End Sub 'AddSpecialEventHookUps

        Public ReadOnly Property EquipmentTableIcon() As Image
            Get
                ' Each getter repeats a full recursive search from this control on every access
                ' and caches nothing, so code that reads the same child many times should keep it
                ' in a local. CType passes a Nothing result through unchanged but throws
                ' InvalidCastException if the control with this ID has a different type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableIcon"),Image)
            End Get
        End Property

        Public ReadOnly Property EquipmentTableTitle() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableTitle"),Literal)
            End Get
        End Property

        Public ReadOnly Property EquipmentTotalItems() As PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTotalItems"),PagingControl)
            End Get
        End Property

        Public ReadOnly Property EquipmentSearchArea() As SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchArea"),SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Cast to an interface rather than a concrete button class, so any control with this ID
        ''' that implements IThemeButton is accepted.
        ''' </summary>
        Public ReadOnly Property EquipmentSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchButton"),IThemeButton)
            End Get
        End Property

        Public ReadOnly Property DescriptionLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"),Literal)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilter() As FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"),FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilterDropDownList() As DropDownList
            Get
                ' Looked up by its own ID, independently of DescriptionFilter, so it is found
                ' anywhere in the subtree, whether or not it sits inside the filter control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"),DropDownList)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"),Literal)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeFilter() As FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilter"),FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeFilterDropDownList() As DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilterDropDownList"),DropDownList)
            End Get
        End Property

        Public ReadOnly Property EquipmentAddButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentAddButton"),IThemeButton)
            End Get
        End Property

        Public ReadOnly Property EquipmentDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDeleteButton"),IThemeButton)
            End Get
        End Property

        Public ReadOnly Property EquipmentExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentExportButton"),IThemeButton)
            End Get
        End Property

        Public ReadOnly Property EquipmentPagination() As IPagination
            Get
                ' IPagination is an interface, so the paging control's concrete type can change
                ' without touching this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentPagination"),IPagination)
            End Get
        End Property

        Public ReadOnly Property EquipmentCodeLabel() As FieldSortControl
            Get
                ' Most column headers from here on are cast to FieldSortControl. The few cast to
                ' Literal are plain text and cannot be read as sort controls.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DescriptionLabel1() As FieldSortControl
            Get
                ' The ID must match exactly: DescriptionLabel1 is a separate control from
                ' DescriptionLabel, which is a Literal, so the two casts differ.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeLabel1() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel1"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GroupCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StatusLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property LocationCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageLabel() As Literal
            Get
                ' Cast to Literal rather than FieldSortControl, so this header exposes no sort
                ' control, and reading it as FieldSortControl would fail the cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"),Literal)
            End Get
        End Property

        Public ReadOnly Property ModelLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ModelYearLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SerialNoLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property VendorLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"),FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ModelNotesLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"),Literal)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"),Literal)
            End Get
        End Property


        

      
        'Get data record that user selected
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
              
              ' Resolves the selection in two steps: first the row control, then that row's
              ' record.
              Dim recControl As EquipmentTableControlRecordControl = Me.GetSelectedRecordControl
              ' Nothing here means no row control was selected. Returning Nothing avoids calling
              ' GetRecord on a missing control, so callers must check the result for Nothing.
              If recControl Is Nothing Then
                Return Nothing
              End If
              ' readWrite is forwarded unchanged to the row's GetRecord, and this function adds no
              ' handling of its own.
              Return recControl.GetRecord(readWrite)

        End Function

        'Get record control that contains the user selected record
        Public Overloads Function GetSelectedRecordControl() As EquipmentTableControlRecordControl

              ' Relies on the inherited GetSelectedRecordComponent. CType passes a Nothing result
              ' through but throws InvalidCastException if the selected component is not an
              ' EquipmentTableControlRecordControl.
              Return CType(Me.GetSelectedRecordComponent, EquipmentTableControlRecordControl)

        End Function

        'Get list of all record controls that make up the table 
        Public Overloads Function GetRecordControls() As EquipmentTableControlRecordControl()
              ' Items are gathered into an untyped ArrayList first, so the whole list can be
              ' converted to a typed array in one call at the end.
              Dim _list As ArrayList = New ArrayList
              Dim rcs As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
              ' Copies the components in the order GetChildRecordComponents returns them, so the
              ' array keeps that order.
              For Each rc As BaseClasses.IRecordComponent In rcs
                  _list.Add(rc)
              Next rc
              ' ToArray(Type) throws InvalidCastException if any collected component is not an
              ' EquipmentTableControlRecordControl, so every record component under this table
              ' must be of that row type. If the search finds no components, the result is an
              ' empty array rather than Nothing.
              Return CType(_list.ToArray(GetType(EquipmentTableControlRecordControl)), EquipmentTableControlRecordControl())
        End Function

        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Overloads hides the base Page property by name and returns it cast to BasePage,
                ' so callers can reach BasePage members without casting. The cast throws if the
                ' hosting page is another Page type, and the result is Nothing until the control
                ' is added to a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property


    End Class

End Namespace
