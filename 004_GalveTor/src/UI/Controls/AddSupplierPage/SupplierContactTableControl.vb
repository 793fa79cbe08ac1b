' Table control that lists supplier contact rows on the add-supplier page. Its typed properties
' find named child controls by searching the control tree: the icon, the title, paging, the add
' and delete buttons and the column headers. Its helper functions narrow the generic record
' components of BaseApplicationTableControl to SupplierContactTableControlRecordControl. To get
' the selected record, GetSelectedRecord calls GetSelectedRecordControl, which takes the base
' selected component, and the row control then builds the SupplierContactRecord.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.AddSupplierPage
  
''' <summary>
''' PersistChildren(True) tells the designer to keep nested markup as child controls, and these are
''' the controls that the ID lookups below search for.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:SupplierContactTableControl runat=server></{0}:SupplierContactTableControl>")> _
Public Class SupplierContactTableControl
  Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Runs during construction, before the page parser adds nested children, so hook-up code
        ''' cannot find the named child controls yet.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty extension point that is called from the constructor, so code added here must not
        ''' depend on Page or on child controls.
        ''' </summary>
        Public sub AddSpecialEventHookUps()
            'Insert user code in this method.
            End Sub

        #Region "Helper Properties"
        
        ''' <summary>
        ''' Each helper property searches this control's subtree by ID on every access and caches
        ''' nothing. CType throws InvalidCastException if the control with that ID has a different
        ''' type.
        ''' </summary>
        Public ReadOnly Property SupplierContactTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
        End Property
        
        Public ReadOnly Property SupplierContactTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
        End Property
        
        Public ReadOnly Property SupplierContactTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
        End Property
        
        ''' <summary>
        ''' The add and delete buttons are typed as IThemeButton, so the control with this ID must
        ''' implement that interface or the cast fails.
        ''' </summary>
        Public ReadOnly Property SupplierContactAddButton() As IThemeButton
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactAddButton"), IThemeButton)
        End Get
        End Property
        
        Public ReadOnly Property SupplierContactDeleteButton() As IThemeButton
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactDeleteButton"), IThemeButton)
        End Get
        End Property
        
        ''' <summary>
        ''' The position, telephone, fax and email headers below are sort controls like this one,
        ''' but NotesLabel is a plain Literal, so the notes column offers no sorting.
        ''' </summary>
        Public ReadOnly Property ContactNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property PositionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property TelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property FaxLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property EmailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
        End Property
        
        #End Region
    
        #Region "Helper Functions"
        
        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it passes readWrite straight to the
        ''' selected row control's GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As SupplierContactRecord
            Dim selectedRec As SupplierContactTableControlRecordControl = Me.GetSelectedRecordControl()
            If selectedRec Is Nothing Then
                Return Nothing
            End If
            Return selectedRec.GetRecord(readWrite)

        End Function
        
        ''' <summary>
        ''' The cast throws if the selected component is a record control of a different type.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As SupplierContactTableControlRecordControl
            Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If selectedComponent Is Nothing Then
                Return Nothing
            End If
            Return CType(selectedComponent, SupplierContactTableControlRecordControl)
        
        End Function
        
        ''' <summary>
        ''' The array's upper bound is Length - 1, so 3 components give indices 0 to 2, and an empty
        ''' list gives a zero-length array.
        ''' </summary>
        Public Overloads Function GetRecordControls() As SupplierContactTableControlRecordControl()
            Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtlArray As SupplierContactTableControlRecordControl() = New SupplierContactTableControlRecordControl(recList.Length - 1) {}
            For i As Integer = 0 To recList.Length - 1
                recCtlArray(i) = CType(recList(i), SupplierContactTableControlRecordControl)
            Next
            Return recCtlArray

        End Function
        
        #End Region
    
    #Region "Helper Properties"
    
        ''' <summary>
        ''' Shadows replaces the base Page only for references typed as this class. The cast throws
        ''' if the hosting page does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        
    #End Region
    
  
End Class

End Namespace
