' Gives the supplier address grid typed access to its title, its total-items pager and its
' sortable column headers, and turns the base table's untyped record components into
' SupplierAddressTableControlRecordControl rows and SupplierAddressRecord values.
' GetSelectedRecord calls GetSelectedRecordControl, which calls the inherited
' GetSelectedRecordComponent, and each step passes Nothing straight through. Every row found under
' this control is assumed to be a SupplierAddressTableControlRecordControl.
#region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports GalveTor.UI
Imports GalveTor.Business

#End Region

Namespace UI.Controls.ShowSupplierPage

    ''' <summary>
    ''' ToolboxData is the tag template the designer toolbox inserts, with {0} replaced by the
    ''' registered tag prefix. PersistChildren(True) keeps nested markup as child controls, and the
    ''' ID lookups below depend on those children.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:SupplierAddressTableControl runat=server></{0}:SupplierAddressTableControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class SupplierAddressTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction attaches no event handlers. The constructor calls
        ''' this before any markup children have been added.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each header property runs FindControlRecursively with a fixed ID on every read and does
        ''' not cache the result. If a control's ID changes in the markup, this string must change
        ''' with it. A control of another type under that ID makes CType throw InvalidCastException.
        ''' </summary>
        Public ReadOnly Property SupplierAddressTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SupplierAddressTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property AddressTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StreetLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property Street2Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TelephoneLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FaxLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ZipCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#Region "Utility Methods"

        ''' <summary>
        ''' Returns Nothing when nothing is selected. Otherwise it asks the selected row for its
        ''' record and passes readWrite through unchanged.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierAddressRecord
            Dim rc As SupplierAddressTableControlRecordControl = Me.GetSelectedRecordControl()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return rc.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Narrows the inherited IRecordComponent to this grid's row type. CType leaves Nothing as
        ''' Nothing, but a selected component of any other type throws.
        ''' </summary>
        Public Function GetSelectedRecordControl() As SupplierAddressTableControlRecordControl
            Dim rc As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return CType(rc, SupplierAddressTableControlRecordControl)
        End Function

        Public Function GetRecordControls() As SupplierAddressTableControlRecordControl()
            Dim recCtls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(CType(Me, System.Web.UI.Control))
            ' Length - 1 is the upper bound. Three components give indices 0 to 2, and zero
            ' components give an empty array, not Nothing. Any component that is not this row type
            ' fails the cast in the loop.
            Dim recordControlArray As SupplierAddressTableControlRecordControl() = New SupplierAddressTableControlRecordControl(recCtls.Length - 1) {}
            Dim i As Integer
            For i = 0 To recCtls.Length - 1
                recordControlArray(i) = CType(recCtls(i), SupplierAddressTableControlRecordControl)
            Next i
            Return recordControlArray
        End Function

        ''' <summary>
        ''' Shadows hides the base member rather than overriding it. Only references typed as this
        ''' class get the BasePage, and a base-typed reference sees the inherited Page. A hosting
        ''' page that is not a BasePage makes the cast throw.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
