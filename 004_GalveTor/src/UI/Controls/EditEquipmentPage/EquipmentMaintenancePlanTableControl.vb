' Gives the maintenance-plan table on the equipment edit page typed access to its header controls
' and to its rows. No helper caches its result: each one resolves its control by ID through
' MiscUtils.FindControlRecursively on every call. To reach a selected record, code goes from the
' base table's GetSelectedRecordComponent to the row control and then to the row's GetRecord. Row
' casts assume that every child record component is an
' EquipmentMaintenancePlanTableControlRecordControl.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business

#End Region

    
Namespace UI.Controls.EditEquipmentPage

#Region " Class EquipmentMaintenancePlanTableControl "
	
    <ToolboxData("<{0}:EquipmentMaintenancePlanTableControl runat=server></{0}:EquipmentMaintenancePlanTableControl>")>  _
    <PersistChildren(true)> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class EquipmentMaintenancePlanTableControl
        Inherits BaseApplicationTableControl

		#Region "Default Constructor"
        
		
		''' <summary>
		''' The constructor calls the empty AddSpecialEventHookUps, so no event wiring happens at
		''' construction time.
		''' </summary>
		Public Sub New()
			AddSpecialEventHookUps
		End Sub
		
		'Place any post constructor code here.
	    
	
		Public Sub AddSpecialEventHookUps()
		End Sub
		
				
		#End region
		
		
#Region "Helper Properties"

        
        
        Public ReadOnly Property EquipmentMaintenancePlanTableIcon() as Global.BaseClasses.Web.UI.WebControls.Image
		    Get
		        ' A lookup result of Nothing is passed through unchanged; a control of the wrong
		        ' type under this ID makes CType throw InvalidCastException.
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentMaintenancePlanTableTitle() as Global.BaseClasses.Web.UI.WebControls.Literal
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentMaintenancePlanTotalItems() as Global.BaseClasses.Web.UI.WebControls.PagingControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' Add and delete are typed as the IThemeButton interface, so the markup may use any
        ''' control that implements it.
        ''' </summary>
        Public ReadOnly Property EquipmentMaintenancePlanAddButton() as GalveTor.UI.IThemeButton
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanAddButton"), GalveTor.UI.IThemeButton)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentMaintenancePlanDeleteButton() as GalveTor.UI.IThemeButton
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanDeleteButton"), GalveTor.UI.IThemeButton)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' The plan code, period, last-date and next-date headers are all FieldSortControl
        ''' instances, so all four columns can drive sorting.
        ''' </summary>
        Public ReadOnly Property PlanCodeLabel() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property PeriodLabel1() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property LastMaintenanceDateLabel1() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property NextMaintenanceDateLabel() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
		
		''' <summary>
		''' Returns Nothing when nothing is selected; otherwise it passes readWrite to the selected
		''' row's GetRecord, which casts that row's record data to EquipmentMaintenancePlanRecord.
		''' </summary>
		Public Function GetSelectedRecord(readWrite As Boolean) As GalveTor.Business.EquipmentMaintenancePlanRecord
		    Dim record As EquipmentMaintenancePlanTableControlRecordControl = GetSelectedRecordControl()
		    If record Is Nothing Then
		        Return Nothing
		    End If
		    
		    Return record.GetRecord(readWrite)
		End Function
		
		
		Public Function GetSelectedRecordControl() As EquipmentMaintenancePlanTableControlRecordControl
		    Dim recControl As IRecordComponent = Me.GetSelectedRecordComponent
		    If recControl Is Nothing Then 
		        Return Nothing
		    End If
		    
		    ' A selected component that is not a maintenance-plan row makes this cast throw
		    ' instead of returning Nothing.
		    Return CType(recControl, EquipmentMaintenancePlanTableControlRecordControl)
		End Function
		
		Public Function GetRecordControls() As EquipmentMaintenancePlanTableControlRecordControl()
		    Dim recControlArr As IRecordComponent()
		    recControlArr = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
		    Dim recControlArrList As New ArrayList()
		    Dim rc As IRecordComponent
		    For Each rc In  recControlArr
		        ' Any child record component of another type makes this cast throw, and the method
		        ' returns nothing partial.
		        recControlArrList.Add(CType(rc, EquipmentMaintenancePlanTableControlRecordControl))
		    Next rc
		    
		    
		    ' The typed ToArray gives a correctly typed array, and a table with no rows gives a
		    ' zero-length array.
		    Dim ret As EquipmentMaintenancePlanTableControlRecordControl() = _
		        CType(recControlArrList.ToArray(GetType(EquipmentMaintenancePlanTableControlRecordControl)), EquipmentMaintenancePlanTableControlRecordControl())
		    
		    return ret
		End Function
		
		
		''' <summary>
		''' This BasePage-typed Page applies only through this type's reference, and the cast throws
		''' when the host page is not a BasePage.
		''' </summary>
		Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
            Get
                return CType(MyBase.Page,Global.BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        
#End Region


End Class

#End Region

End Namespace
