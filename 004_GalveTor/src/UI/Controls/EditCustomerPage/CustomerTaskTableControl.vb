' Gives the customer-task table on the edit-customer page typed access to its header controls,
' buttons, pagination and the rows it holds. Each getter searches the control tree by a literal ID
' on every read, so the IDs must stay in step with the markup. GetSelectedRecordControl narrows
' the base class's selected record component to the task row type, and GetSelectedRecord asks that
' row for its record. GetRecordControls converts every child record component into an array of
' task rows.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports System
Imports System.Web
Imports System.Web.UI
Imports GalveTor.UI
Imports GalveTor.Business

#End Region

  
Namespace UI.Controls.EditCustomerPage

#Region "CustomerTaskTableControl Class"

'
' You can derive from this class to customize the appearance and behavior of the "CustomerTask" table.
' 
<PersistChildrenAttribute(true), _
  ToolboxData("<{0}:CustomerTaskTableControl runat=server></{0}:CustomerTaskTableControl>"), _
  System.ComponentModel.DesignerAttribute("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class CustomerTaskTableControl
        Inherits BaseApplicationTableControl
				
        ''' <summary>
        ''' Calls AddSpecialEventHookUps during construction; that method is empty, so no handlers
        ''' are attached from this class.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty public hook; code placed here runs from the constructor, before the table has a
        ''' parent control.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
        
        Public ReadOnly Property CustomerTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
          
          Get
            Return Me.FindControlRecursively("CustomerTaskTableIcon")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
          
          Get
            Return Me.FindControlRecursively("CustomerTaskTableTitle")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
          
          Get
            Return Me.FindControlRecursively("CustomerTaskTotalItems")
          End Get
          
        End Property
        
        
        ''' <summary>
        ''' Declared as the IThemeButton interface, so any implementing control found under this ID
        ''' converts; the delete button below is typed the same way.
        ''' </summary>
        Public ReadOnly Property CustomerTaskAddButton() As IThemeButton
          
          Get
            Return Me.FindControlRecursively("CustomerTaskAddButton")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerTaskDeleteButton() As IThemeButton
          
          Get
            Return Me.FindControlRecursively("CustomerTaskDeleteButton")
          End Get
          
        End Property
        
        
        ''' <summary>
        ''' Pagination is exposed only as the IPagination interface, so callers see just that
        ''' interface's members, whatever concrete control carries this ID.
        ''' </summary>
        Public ReadOnly Property Pagination() As IPagination
          
          Get
            Return Me.FindControlRecursively("Pagination")
          End Get
          
        End Property
        
        
      ' Control Properties for each columns
             
            ' Control property for TaskIDLabel
            Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                ' The sortable column headers below are FieldSortControl instances, each found by
                ' its own ID.
                return Me.FindControlRecursively("TaskIDLabel")
              End Get
              
            End Property
        
             
            ' Control property for TaskDateLabel1
            Public ReadOnly Property TaskDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("TaskDateLabel1")
              End Get
              
            End Property
        
             
            ' Control property for TaskDescriptionLabel1
            Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("TaskDescriptionLabel1")
              End Get
              
            End Property
        
             
            ' Control property for ExplanationsLabel1
            Public ReadOnly Property ExplanationsLabel1() As BaseClasses.Web.UI.WebControls.Literal
              
              Get
                ' Unlike its neighbours, this header is typed Literal rather than
                ' FieldSortControl, so the control under this ID must be a Literal for the
                ' conversion to succeed.
                return Me.FindControlRecursively("ExplanationsLabel1")
              End Get
              
            End Property
        
             
            ' Control property for CustomerContactLabel
            Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("CustomerContactLabel")
              End Get
              
            End Property
        
             
            ' Control property for SalesRepresentativeLabel
            Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("SalesRepresentativeLabel")
              End Get
              
            End Property

    ''' <summary>
    ''' Nothing when no task row is selected. Otherwise readWrite goes unchanged to the row's
    ''' GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerTaskRecord
        Dim recCtl as CustomerTaskTableControlRecordControl = Me.GetSelectedRecordControl
        If recCtl Is Nothing Then
            Return Nothing
        End If
        Return recCtl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Converts the base class's selected IRecordComponent to the task row type on return; no
    ''' selection gives Nothing.
    ''' </summary>
    Public Function GetSelectedRecordControl() As CustomerTaskTableControlRecordControl
        Dim recordControl as BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent
        If recordControl Is Nothing then
            Return Nothing
        End If
        Return recordControl
    End Function
    
    Public Function GetRecordControls() As CustomerTaskTableControlRecordControl()
        Dim recordList as BaseClasses.IRecordComponent() =  BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' Upper bound Length - 1 gives an empty array when the table has no rows, so the loop
        ' below does not run and callers get a zero-length array.
        Dim recCtlList(recordList.Length - 1) As CustomerTaskTableControlRecordControl
        Dim i as Integer
        For i = 0 To recordList.Length - 1
            ' Implicit conversion of each child to the task row type, keeping the order MiscUtils
            ' returned them in.
            recCtlList(i) = recordList(i)
        Next i
        return  recCtlList
    End Function
        
        ''' <summary>
        ''' Shadows Page with a BasePage-typed property; calls through a base-class reference still
        ''' reach the inherited Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return MyBase.Page
            End Get
        End Property

    End Class
	
#End Region

End Namespace
