' Exposes the customer-address grid of the show-customer page to code as typed handles: a title
' literal, a paging control and one sort control per address column. Each handle is found by
' searching this control's subtree for a fixed ID. Rows are
' CustomerAddressTableControlRecordControl children, and the selection and enumeration methods
' cast the base class's generic record components to that row type. GetSelectedRecord goes through
' the selected row's GetRecord to reach a CustomerAddressRecord. No state is kept here: every
' member reads the live control tree when called, so results depend on the markup's controls
' already being built.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Imports System
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI

#End Region

Namespace UI.Controls.ShowCustomerPage

#Region "Application Table Control Class"

    ''' <summary>
    ''' ToolboxData gives the tag inserted from the toolbox, with {0} replaced by the registered tag
    ''' prefix. PersistChildren(True) keeps nested markup as child controls, which is what lets the
    ''' recursive lookups below find the header controls and rows.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:CustomerAddressTableControl runat=server></{0}:CustomerAddressTableControl>")> _
    Public Class CustomerAddressTableControl
        Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Runs the implicit parameterless base constructor, then AddSpecialEventHookUps. That
        ''' method's body is empty, so construction attaches no handlers.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ' This procedure adds handlers for events that may be dynamically added.
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 2: You may modify the code in the following procedures."

#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Every accessor in this region searches again on each call, since nothing is cached, so
        ''' reading one inside a loop repeats the search each time. CType passes Nothing through
        ''' unchanged, but raises InvalidCastException if a control with the ID exists and has
        ''' another type.
        ''' </summary>
        Public ReadOnly Property CustomerAddressTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The ID string is the only link to the markup, so renaming the control there without
        ''' changing this literal breaks the property silently.
        ''' </summary>
        Public ReadOnly Property CustomerAddressTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' Column sort controls follow, one per address field, each tied to its markup ID in the
        ''' same way.
        ''' </summary>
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

        Public ReadOnly Property TelephoneLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property Telephone2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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

        Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        ''' <summary>
        ''' Returns Nothing when no row is selected instead of throwing. Otherwise readWrite is
        ''' passed unchanged to the row's GetRecord, so the caller gets either a
        ''' CustomerAddressRecord or Nothing if that row has no record data.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerAddressRecord
            Dim recCont As CustomerAddressTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCont Is Nothing Then
                Return Nothing
            End If
            Return recCont.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' The cast assumes the selected component is an address row; a component of any other type
        ''' raises InvalidCastException, and Nothing is passed through.
        ''' </summary>
        Public Function GetSelectedRecordControl() As CustomerAddressTableControlRecordControl
            Return CType(MyBase.GetSelectedRecordComponent(), CustomerAddressTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Builds a typed array that matches the base helper's list one-to-one and keeps its order.
        ''' </summary>
        Public Function GetRecordControls() As CustomerAddressTableControlRecordControl()
            Dim recControls() As CustomerAddressTableControlRecordControl
            Dim list() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' ReDim to Length - 1 gives exactly Length slots. For example, three child rows give
            ' ReDim(2), indices 0 to 2. An empty list gives ReDim(-1), a zero-length array, and
            ' the loop below does not run.
            ReDim recControls(list.Length - 1)
            Dim i As Integer
            For i = 0 To list.Length - 1
                ' Each element is cast on its own, so one child of another record type makes the
                ' whole call fail with InvalidCastException.
                recControls(i) = CType(list(i), CustomerAddressTableControlRecordControl)
            Next i
            Return recControls
        End Function

        ''' <summary>
        ''' Shadows hides the base Page with a BasePage-typed view, but code holding this control
        ''' through a base-class variable still gets the inherited property. The cast throws if the
        ''' host page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Section 4: You may modify the following code."


#End Region


    End Class

#End Region

End Namespace
