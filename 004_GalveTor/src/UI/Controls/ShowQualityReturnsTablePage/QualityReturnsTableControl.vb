' Wraps the listing table of quality return rows and gives page code typed access to its child
' controls and to the row the user selected. Each control property looks up its child by ID on
' every read, so the class keeps no state of its own and always reflects the current control tree.
' The selection starts as the base class's selected record component. It is cast to the row
' control type, and the row control then loads its own record, so GetSelectedRecord is the one
' call that goes from the table to the chosen data.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowQualityReturnsTablePage

#End Region
  
Namespace UI.Controls.ShowQualityReturnsTablePage

#Region "QualityReturnsTableControl Class"

  ''' <summary>
  ''' Derives from BaseApplicationTableControl, which supplies the selection and child record
  ''' component behaviour the methods below build on; PersistChildren(True) tells the designer to
  ''' keep nested content as child controls.
  ''' </summary>
  <PersistChildren(True), _
  ToolboxData("<{0}:QualityReturnsTableControl runat=server></{0}:QualityReturnsTableControl>"), _
  Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class QualityReturnsTableControl
    Inherits BaseApplicationTableControl

#Region "Default Constructor"
    
    ''' <summary>
    ''' The hook-up call runs inside the constructor, before the control is placed on a page, so
    ''' anything added to AddSpecialEventHookUps cannot rely on Page, child controls or view state
    ''' yet.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Holds no statements, so construction wires no extra event handlers here.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
      
    End Sub

#End Region
  
#Region "Control Properties."

    ''' <summary>
    ''' Like every property in this region, the getter searches the subtree for the ID on each read
    ''' and casts the result. CType passes Nothing through unchanged, while a child of a different
    ''' type raises InvalidCastException, so the markup ID and the declared type must stay in step.
    ''' </summary>
    Public ReadOnly Property QualityReturnsTableIcon() As Image
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsTableIcon")), Image)
      End Get
    End Property

    Public ReadOnly Property QualityReturnsTableTitle() As Literal
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsTableTitle")), Literal)
      End Get
    End Property

    Public ReadOnly Property QualityReturnsTotalItems() As PagingControl
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsTotalItems")), PagingControl)
      End Get
    End Property

    Public ReadOnly Property QualityReturnsSearchArea() As SearchTextControl
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsSearchArea")), SearchTextControl)
      End Get
    End Property

    ''' <summary>
    ''' The cast targets the IThemeButton interface, so any button implementing it can sit under
    ''' this ID without changing this property; the export button follows the same rule.
    ''' </summary>
    Public ReadOnly Property QualityReturnsSearchButton() As IThemeButton
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsSearchButton")), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property ReturnNoLabel() As Literal
      Get
        Return CType((FindControlRecursively(Me, "ReturnNoLabel")), Literal)
      End Get
    End Property

    ''' <summary>
    ''' Filters come in pairs, a FieldValueFilterControl and a separate DropDownList, each found by
    ''' its own ID, so renaming one of them in markup affects only that accessor.
    ''' </summary>
    Public ReadOnly Property ReturnNoFilter() As FieldValueFilterControl
      Get
        Return CType((FindControlRecursively(Me, "ReturnNoFilter")), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property ReturnNoFilterDropDownList() As DropDownList
      Get
        Return CType((FindControlRecursively(Me, "ReturnNoFilterDropDownList")), DropDownList)
      End Get
    End Property

    Public ReadOnly Property PartNoLabel() As Literal
      Get
        Return CType((FindControlRecursively(Me, "PartNoLabel")), Literal)
      End Get
    End Property

    Public ReadOnly Property PartNoFilter() As FieldValueFilterControl
      Get
        Return CType((FindControlRecursively(Me, "PartNoFilter")), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property PartNoFilterDropDownList() As DropDownList
      Get
        Return CType((FindControlRecursively(Me, "PartNoFilterDropDownList")), DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' Source1Label is a caption Literal, distinct from SourceLabel further down, which is a
    ''' sortable column header; the numeric suffix keeps the two IDs unique.
    ''' </summary>
    Public ReadOnly Property Source1Label() As Literal
      Get
        Return CType((FindControlRecursively(Me, "Source1Label")), Literal)
      End Get
    End Property

    Public ReadOnly Property SourceFilter() As FieldValueFilterControl
      Get
        Return CType((FindControlRecursively(Me, "SourceFilter")), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property SourceFilterDropDownList() As DropDownList
      Get
        Return CType((FindControlRecursively(Me, "SourceFilterDropDownList")), DropDownList)
      End Get
    End Property

    Public ReadOnly Property QualityReturnsExportButton() As IThemeButton
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsExportButton")), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property QualityReturnsPagination() As IPagination
      Get
        Return CType((FindControlRecursively(Me, "QualityReturnsPagination")), IPagination)
      End Get
    End Property

    ''' <summary>
    ''' ReturnNoLabel1 and PartNoLabel1 are sortable column headers, while ReturnNoLabel and
    ''' PartNoLabel are the plain Literals declared with the filters above; the suffix is what keeps
    ''' the IDs apart.
    ''' </summary>
    Public ReadOnly Property ReturnNoLabel1() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "ReturnNoLabel1")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ReturnDateLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "ReturnDateLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property SourceLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "SourceLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PartNoLabel1() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "PartNoLabel1")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PartNameLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "PartNameLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CustomersPartCodeLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "CustomersPartCodeLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property AmountLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "AmountLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property UnitLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "UnitLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property BusinessTitleLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "BusinessTitleLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ArrivingDateLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "ArrivingDateLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property EntryNoLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "EntryNoLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property TypeLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "TypeLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PriorityLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "PriorityLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ReportNoLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "ReportNoLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property OrderNoLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "OrderNoLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CARNoLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "CARNoLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property LotNumberLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "LotNumberLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DepartmentNameLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "DepartmentNameLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property InspectionPlanLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "InspectionPlanLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property K1Label() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "K1Label")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property K2Label() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "K2Label")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property K3Label() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "K3Label")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property InspectedByLabel() As FieldSortControl
      Get
        Return CType((FindControlRecursively(Me, "InspectedByLabel")), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ResultLabel() As FieldSortControl
      Get
        ' Each sort header in this region has a matching FieldValueLiteral on
        ' QualityReturnsTableControlRecordControl, such as ResultLabel and Result, with
        ' ReturnNoLabel1 and PartNoLabel1 matching ReturnNo and PartNo.
        Return CType((FindControlRecursively(Me, "ResultLabel")), FieldSortControl)
      End Get
    End Property
  
#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Chains three steps: the base class picks the selected record component,
    ''' GetSelectedRecordControl casts it, and the row control loads its record with readWrite
    ''' passed through unchanged. If any step yields Nothing, the whole call returns Nothing, so
    ''' callers must check for it.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As QualityReturnsRecord
      Dim recCtl As QualityReturnsTableControlRecordControl = Me.GetSelectedRecordControl()
      ' Without this early return, GetRecord would be called on Nothing when no row is selected.
      If recCtl Is Nothing Then Return Nothing
      Return recCtl.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As QualityReturnsTableControlRecordControl
      Dim recComp As IRecordComponent = Me.GetSelectedRecordComponent()
      If recComp Is Nothing Then Return Nothing
      ' Raises InvalidCastException if the selected component is a record control of some other
      ' type.
      Return CType(recComp, QualityReturnsTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Returns one element per child record component, in the order MiscUtils reports them. Each
    ''' one is cast, so a child of another record control type raises InvalidCastException rather
    ''' than being skipped.
    ''' </summary>
    Public Function GetRecordControls() As QualityReturnsTableControlRecordControl()
      Dim recComps() As IRecordComponent = MiscUtils.GetChildRecordComponents(Me)
      ' VB array bounds are upper indices, so Length - 1 gives exactly Length slots. With 3
      ' components the array is recCtls(0 To 2); with 0 the bound is -1, which yields an empty
      ' array, and the loop below never runs.
      Dim recCtls(recComps.Length - 1) As QualityReturnsTableControlRecordControl
      For i As Integer = 0 To recComps.Length - 1
        recCtls(i) = CType(recComps(i), QualityReturnsTableControlRecordControl)
      Next
      Return recCtls
    End Function

#End Region


#Region "Helper Properties"
    
    ''' <summary>
    ''' Shadows hides Control.Page only for references typed as this class; a call through a Control
    ''' or base-class reference still gets the untyped Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' Nothing passes through when the control is not yet on a page; a page that is not a
        ' BasePage raises InvalidCastException here.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region
  
  End Class

#End Region

End Namespace
