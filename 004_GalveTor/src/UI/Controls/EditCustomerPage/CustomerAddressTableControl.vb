' Gives the customer-address table on the edit-customer page typed access to its child controls
' and to the rows it holds. Each property getter looks up a child by a fixed ID string through
' FindControlRecursively on every read, and the class keeps no fields, so each ID must match the
' control's ID in the page markup. The selection methods build on the base table control.
' GetSelectedRecordControl narrows the base class's selected record component to the address row
' type, and GetSelectedRecord goes one step further to that row's record. GetRecordControls
' gathers every child record component into an array of the row type.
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

#Region "CustomerAddressTableControl Class"

'
' You can derive from this class to customize the appearance and behavior of the "CustomerAddress" table.
' 
<PersistChildrenAttribute(true), _
  ToolboxData("<{0}:CustomerAddressTableControl runat=server></{0}:CustomerAddressTableControl>"), _
  System.ComponentModel.DesignerAttribute("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class CustomerAddressTableControl
        Inherits BaseApplicationTableControl
				
        ''' <summary>
        ''' Runs AddSpecialEventHookUps once per instance; because that method's body is empty, this
        ''' class attaches no handlers while it is being built.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public and empty: it is the place to attach extra event handlers, and since the
        ''' constructor calls it, anything added here runs during construction, before the control
        ''' has a parent.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
        
        Public ReadOnly Property CustomerAddressTableIcon() As BaseClasses.Web.UI.WebControls.Image
          
          Get
            ' The found control is converted to the declared Image type on return, so a control
            ' with this ID but of another type would fail that conversion.
            Return Me.FindControlRecursively("CustomerAddressTableIcon")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerAddressTableTitle() As BaseClasses.Web.UI.WebControls.Literal
          
          Get
            Return Me.FindControlRecursively("CustomerAddressTableTitle")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerAddressTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
          
          Get
            Return Me.FindControlRecursively("CustomerAddressTotalItems")
          End Get
          
        End Property
        
        
        ''' <summary>
        ''' Typed as the IThemeButton interface rather than a concrete class, so any control that
        ''' implements it under this ID satisfies the conversion.
        ''' </summary>
        Public ReadOnly Property CustomerAddressAddButton() As IThemeButton
          
          Get
            Return Me.FindControlRecursively("CustomerAddressAddButton")
          End Get
          
        End Property
        
        
        Public ReadOnly Property CustomerAddressDeleteButton() As IThemeButton
          
          Get
            Return Me.FindControlRecursively("CustomerAddressDeleteButton")
          End Get
          
        End Property
        
        
      ' Control Properties for each columns
             
            ' Control property for AddressTitleLabel
            Public ReadOnly Property AddressTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                ' The column header controls from here on are all typed FieldSortControl and
                ' differ only in the ID string passed to the lookup.
                return Me.FindControlRecursively("AddressTitleLabel")
              End Get
              
            End Property
        
             
            ' Control property for StreetLabel1
            Public ReadOnly Property StreetLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("StreetLabel1")
              End Get
              
            End Property
        
             
            ' Control property for Street2Label1
            Public ReadOnly Property Street2Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("Street2Label1")
              End Get
              
            End Property
        
             
            ' Control property for TelephoneLabel1
            Public ReadOnly Property TelephoneLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("TelephoneLabel1")
              End Get
              
            End Property
        
             
            ' Control property for FaxLabel1
            Public ReadOnly Property FaxLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("FaxLabel1")
              End Get
              
            End Property
        
             
            ' Control property for ZipCodeLabel
            Public ReadOnly Property ZipCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("ZipCodeLabel")
              End Get
              
            End Property
        
             
            ' Control property for CityLabel
            Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("CityLabel")
              End Get
              
            End Property
        
             
            ' Control property for StateLabel
            Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
              
              Get
                return Me.FindControlRecursively("StateLabel")
              End Get
              
            End Property

    ''' <summary>
    ''' Returns Nothing when no row is selected. Otherwise it passes readWrite unchanged to the
    ''' row's GetRecord, so that method decides what the flag means.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerAddressRecord
        Dim recCtl as CustomerAddressTableControlRecordControl = Me.GetSelectedRecordControl
        If recCtl Is Nothing Then
            Return Nothing
        End If
        Return recCtl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' The base class's GetSelectedRecordComponent yields an IRecordComponent; returning it under
    ''' this signature converts it to the address row type.
    ''' </summary>
    Public Function GetSelectedRecordControl() As CustomerAddressTableControlRecordControl
        Dim recordControl as BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent
        ' With no selection the result is Nothing, and GetSelectedRecord checks for exactly that.
        If recordControl Is Nothing then
            Return Nothing
        End If
        Return recordControl
    End Function
    
    Public Function GetRecordControls() As CustomerAddressTableControlRecordControl()
        Dim recordList as BaseClasses.IRecordComponent() =  BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' Sized from the child count. With no child rows the upper bound is -1, which VB turns
        ' into a zero-length array rather than an error, so callers can loop over the result
        ' without a Nothing check.
        Dim recCtlList(recordList.Length - 1) As CustomerAddressTableControlRecordControl
        Dim i as Integer
        For i = 0 To recordList.Length - 1
            ' Each element is converted to the row type in the order MiscUtils returned them, so
            ' index i here matches index i in recordList.
            recCtlList(i) = recordList(i)
        Next i
        return  recCtlList
    End Function
        
        ''' <summary>
        ''' Shadows hides the inherited Page with one typed as BasePage. Code holding this class
        ''' gets BasePage members without a cast, while calls through a base-class reference still
        ''' reach the original Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return MyBase.Page
            End Get
        End Property

    End Class
	
#End Region

End Namespace
