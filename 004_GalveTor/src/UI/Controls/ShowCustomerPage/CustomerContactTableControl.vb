' Gives typed access to the parts of the customer-contact table: its title, its paging control,
' its column headers and its row controls. Every header accessor looks its control up by ID from
' Me on each read, and nothing is cached in fields. To read the selected contact, call
' GetSelectedRecord. It asks the base class for the selected row component, casts it to
' CustomerContactTableControlRecordControl, and then asks that row for its CustomerContactRecord.
' GetRecordControls turns the child record components into a typed array in the same way.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.UI
Imports GalveTor.Business
Imports GalveTor.UI.Controls.ShowCustomerPage

#End Region

  
Namespace UI.Controls.ShowCustomerPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' ToolboxData is the markup template the designer inserts, with {0} replaced by the tag prefix.
''' PersistChildren(True) makes nested markup persist as child controls, which the ID lookups below
''' depend on.
''' </summary>
<ToolboxData("<{0}:CustomerContactTableControl runat=server></{0}:CustomerContactTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class CustomerContactTableControl
        Inherits BaseApplicationTableControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' This runs at construction, before the control is in a page tree, so anything added to
        ''' AddSpecialEventHookUps must not depend on Page or on child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each read repeats the lookup. If the lookup yields Nothing, CType passes Nothing
        ''' through. If a control with this ID has another type, CType throws InvalidCastException.
        ''' The string must match the markup ID exactly.
        ''' </summary>
        Public ReadOnly Property CustomerContactTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerContactTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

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

        Public ReadOnly Property DepartmentLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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

        ''' <summary>
        ''' Unlike the other column headers, which are FieldSortControl, the notes header is a plain
        ''' Literal.
        ''' </summary>
        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it passes readWrite unchanged to the
        ''' row's GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerContactRecord
            Dim record as CustomerContactTableControlRecordControl = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            
            Return record.GetRecord(readWrite)
            
        End Function

        Public Function GetSelectedRecordControl() As CustomerContactTableControlRecordControl
                        
            ' Option Strict On forces this explicit cast. A selected component of any other row
            ' type throws InvalidCastException here rather than returning Nothing.
            Return CType(Me.GetSelectedRecordComponent(), CustomerContactTableControlRecordControl)
        
        End Function

        public Overloads Function GetRecordControls() as CustomerContactTableControlRecordControl()
            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1, so the array size equals the child count. For
            ' example, 3 children give recControls(2), which holds indices 0 to 2. With 0 children
            ' the bound is -1 and the array is empty.
            Dim recControls(recList.Length - 1) As CustomerContactTableControlRecordControl
            For index As Integer = 0 To recList.Length - 1
                recControls(index) = CType(recList(index), CustomerContactTableControlRecordControl)
            Next index
            Return recControls
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This hides the inherited Page with a BasePage-typed version. It is Nothing until
                ' the control joins a page, and it throws if the hosting page does not derive from
                ' BasePage.
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
