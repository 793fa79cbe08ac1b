' Table control that lists a supplier's tasks on the add-supplier page. Named child controls are
' found by recursive ID search each time a property is read; these include the title, the
' total-items paging control, a separate IPagination control, the add and delete buttons and the
' column sort headers. The helper functions turn the base class's IRecordComponent results into
' SupplierTaskTableControlRecordControl rows. The selected SupplierTaskRecord is built by
' GetSelectedRecord, which calls GetSelectedRecordControl, and then the row's own GetRecord. The
' constructor calls an empty hook-up method.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.AddSupplierPage
  
''' <summary>
''' The design-time attributes do not affect runtime. PersistChildren(True) keeps the nested markup
''' as children, and the recursive ID lookups depend on those children.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControl runat=server></{0}:SupplierTaskTableControl>")> _
Public Class SupplierTaskTableControl
  Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The hook-up call happens while the control is being constructed, so at that point it has
        ''' no parsed children and no Page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty public extension point. Anything added here runs from the constructor and so
        ''' cannot rely on child controls existing.
        ''' </summary>
        Public sub AddSpecialEventHookUps()
            'Insert user code in this method.
            End Sub

        #Region "Helper Properties"
        
        ''' <summary>
        ''' Each property repeats a full subtree search on every read with no caching. CType raises
        ''' InvalidCastException when the control with the matching ID is of another type.
        ''' </summary>
        Public ReadOnly Property SupplierTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
        End Property
        
        Public ReadOnly Property SupplierTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
        End Property
        
        Public ReadOnly Property SupplierTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
        End Property
        
        ''' <summary>
        ''' The add and delete buttons are reached through the IThemeButton interface, so any button
        ''' control can be used if it implements that interface.
        ''' </summary>
        Public ReadOnly Property SupplierTaskAddButton() As IThemeButton
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskAddButton"), IThemeButton)
        End Get
        End Property
        
        Public ReadOnly Property SupplierTaskDeleteButton() As IThemeButton
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskDeleteButton"), IThemeButton)
        End Get
        End Property
        
        ''' <summary>
        ''' This is a second paging control next to SupplierTaskTotalItems. Any control with this ID
        ''' is accepted as long as it implements IPagination.
        ''' </summary>
        Public ReadOnly Property Pagination() As IPagination
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
        End Get
        End Property
        
        Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        ''' <summary>
        ''' The task ID, date, description, supplier contact and purchasing representative headers
        ''' are sort controls. ExplanationsLabel1 is a Literal, so the explanations column cannot be
        ''' sorted.
        ''' </summary>
        Public ReadOnly Property TaskDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property ExplanationsLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
        End Property
        
        Public ReadOnly Property SupplierContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        Public ReadOnly Property PurchasingRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
        End Property
        
        #End Region
    
        #Region "Helper Functions"
        
        ''' <summary>
        ''' Returns Nothing when nothing is selected. Otherwise the row control decides through
        ''' readWrite whether it returns an editable SupplierTaskRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As SupplierTaskRecord
            Dim selectedRec As SupplierTaskTableControlRecordControl = Me.GetSelectedRecordControl()
            If selectedRec Is Nothing Then
                Return Nothing
            End If
            Return selectedRec.GetRecord(readWrite)

        End Function
        
        ''' <summary>
        ''' Narrows the base selected IRecordComponent to this table's row control type. A row of
        ''' any other type makes the cast throw.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As SupplierTaskTableControlRecordControl
            Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If selectedComponent Is Nothing Then
                Return Nothing
            End If
            Return CType(selectedComponent, SupplierTaskTableControlRecordControl)
        
        End Function
        
        ''' <summary>
        ''' Builds a typed copy of the child record components. For example, 4 components give an
        ''' array declared with bound 3, which holds elements 0 to 3, and 0 components give an empty
        ''' array.
        ''' </summary>
        Public Overloads Function GetRecordControls() As SupplierTaskTableControlRecordControl()
            Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtlArray As SupplierTaskTableControlRecordControl() = New SupplierTaskTableControlRecordControl(recList.Length - 1) {}
            For i As Integer = 0 To recList.Length - 1
                recCtlArray(i) = CType(recList(i), SupplierTaskTableControlRecordControl)
            Next
            Return recCtlArray

        End Function
        
        #End Region
    
    #Region "Helper Properties"
    
        ''' <summary>
        ''' Shadowing means code that holds this control as a base-class type still gets the untyped
        ''' Page. The cast fails unless the page derives from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        
    #End Region
    
  
End Class

End Namespace
