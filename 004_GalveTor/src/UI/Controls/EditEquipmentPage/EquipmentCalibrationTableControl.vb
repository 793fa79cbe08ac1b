' Gives the calibration table on the equipment edit page typed access to its header controls and
' to its rows. Each helper property looks its control up by ID through
' MiscUtils.FindControlRecursively on every access and caches nothing, so results follow the
' current control tree. The selection helpers go through the base table's
' GetSelectedRecordComponent and then through the row control's GetRecord. Every row-related cast
' assumes that each child record component is an EquipmentCalibrationTableControlRecordControl.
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

#Region " Class EquipmentCalibrationTableControl "
	
    <ToolboxData("<{0}:EquipmentCalibrationTableControl runat=server></{0}:EquipmentCalibrationTableControl>")>  _
    <PersistChildren(true)> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class EquipmentCalibrationTableControl
        Inherits BaseApplicationTableControl

		#Region "Default Constructor"
        
		
		''' <summary>
		''' The constructor runs AddSpecialEventHookUps, which is empty here, so no handlers are
		''' attached yet; code put there runs before the control is placed in any page tree.
		''' </summary>
		Public Sub New()
			AddSpecialEventHookUps
		End Sub
		
		'Place any post constructor code here.
	    
	
		Public Sub AddSpecialEventHookUps()
		End Sub
		
				
		#End region
		
		
#Region "Helper Properties"

        
        
        Public ReadOnly Property EquipmentCalibrationTableIcon() as Global.BaseClasses.Web.UI.WebControls.Image
		    Get
		        ' If the lookup returns Nothing, CType passes Nothing through; if it finds a
		        ' control of another type under this ID, CType throws InvalidCastException.
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentCalibrationTableTitle() as Global.BaseClasses.Web.UI.WebControls.Literal
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentCalibrationTotalItems() as Global.BaseClasses.Web.UI.WebControls.PagingControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' The add and delete buttons are typed as the IThemeButton interface, so any control
        ''' implementing it can sit under this ID.
        ''' </summary>
        Public ReadOnly Property EquipmentCalibrationAddButton() as GalveTor.UI.IThemeButton
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationAddButton"), GalveTor.UI.IThemeButton)
		    End Get
		End Property
        
        
        Public ReadOnly Property EquipmentCalibrationDeleteButton() as GalveTor.UI.IThemeButton
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationDeleteButton"), GalveTor.UI.IThemeButton)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' Pagination is likewise exposed through an interface, IPagination, rather than a concrete
        ''' control type.
        ''' </summary>
        Public ReadOnly Property EquipmentCalibrationPagination() as GalveTor.UI.IPagination
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationPagination"), GalveTor.UI.IPagination)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' The date, title, number and "by" column headers are FieldSortControl instances, which
        ''' lets those columns drive sorting.
        ''' </summary>
        Public ReadOnly Property CalibrationDateLabel() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property CalibrationTitleLabel1() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property CalibrationNoLabel1() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        Public ReadOnly Property CalibrationByLabel() as Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
		    End Get
		End Property
        
        
        ''' <summary>
        ''' The notes header is a plain Literal, unlike the sortable headers above.
        ''' </summary>
        Public ReadOnly Property NotesLabel() as Global.BaseClasses.Web.UI.WebControls.Literal
		    Get
		        return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
		    End Get
		End Property
        
        
		
		''' <summary>
		''' Returns Nothing when no row is selected; otherwise readWrite is passed unchanged to the
		''' selected row's GetRecord.
		''' </summary>
		Public Function GetSelectedRecord(readWrite As Boolean) As GalveTor.Business.EquipmentCalibrationRecord
		    Dim record As EquipmentCalibrationTableControlRecordControl = GetSelectedRecordControl()
		    If record Is Nothing Then
		        Return Nothing
		    End If
		    
		    Return record.GetRecord(readWrite)
		End Function
		
		
		Public Function GetSelectedRecordControl() As EquipmentCalibrationTableControlRecordControl
		    Dim recControl As IRecordComponent = Me.GetSelectedRecordComponent
		    If recControl Is Nothing Then 
		        Return Nothing
		    End If
		    
		    ' If the selected component is not a calibration row control, this cast throws
		    ' InvalidCastException instead of returning Nothing.
		    Return CType(recControl, EquipmentCalibrationTableControlRecordControl)
		End Function
		
		Public Function GetRecordControls() As EquipmentCalibrationTableControlRecordControl()
		    Dim recControlArr As IRecordComponent()
		    recControlArr = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
		    Dim recControlArrList As New ArrayList()
		    Dim rc As IRecordComponent
		    For Each rc In  recControlArr
		        ' A child record component of any other type makes this cast throw, which aborts
		        ' the whole call.
		        recControlArrList.Add(CType(rc, EquipmentCalibrationTableControlRecordControl))
		    Next rc
		    
		    
		    ' ArrayList.ToArray with an element type builds a strongly typed array, so a table
		    ' with zero rows yields an empty array rather than Nothing.
		    Dim ret As EquipmentCalibrationTableControlRecordControl() = _
		        CType(recControlArrList.ToArray(GetType(EquipmentCalibrationTableControlRecordControl)), EquipmentCalibrationTableControlRecordControl())
		    
		    return ret
		End Function
		
		
		''' <summary>
		''' Shadows hides the inherited Page with a BasePage-typed one, but only for callers holding
		''' this type; the cast throws if the hosting page is not a BasePage.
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
