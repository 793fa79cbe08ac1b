#Region "Imports statements"

Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.ShowCustomerTablePage

  ''' <summary>
  ''' PersistChildren(True) keeps child controls declared in markup as children of this control.
  ''' Those children are what the recursive lookups below search.
  ''' </summary>
  <ToolboxData("<{0}:CustomerTableControl runat=server></{0}:CustomerTableControl>")> _
  <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <PersistChildren(True)> _
  Public Class CustomerTableControl
    Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

   ''' <summary>
   ''' The hook-up call runs in the constructor, before markup children are added. Handlers that
   ''' need child controls therefore cannot be attached here.
   ''' </summary>
   Public Sub New()
    MyBase.New()
    Me.AddSpecialEventHookUps()
  End Sub

        ''' <summary>
        ''' This method is empty, and it is called once per instance from the constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        '''Gets a reference to the CustomerTableIcon control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerTableIcon As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Each access searches the whole subtree by ID again, because nothing is cached. A
                ' caller that uses the control many times pays for the search each time. If the
                ' search yields Nothing, CType passes Nothing through. If it finds a control of
                ' another type, CType throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerTableTitle control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerTableTitle As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerTotalItems control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerSearchArea control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerSearchButton control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerSearchButton As IThemeButton
            Get
                ' The control is cast to IThemeButton, so any control with this ID that implements
                ' the interface fits, whatever its concrete class. The other buttons follow the
                ' same rule.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CategoryIDLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The ID string must match the markup ID exactly. A mismatch is not caught at
                ' compile time and shows up only at run time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CategoryIDFilter control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CategoryIDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CategoryIDFilterDropDownList control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CategoryIDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the SalesRepresantativeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property SalesRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The ID string is spelled "Represantative" and must match the markup as written.
                ' The same applies to the other Represantative lookups below.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the SalesRepresantativeFilter control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property SalesRepresantativeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the SalesRepresantativeFilterDropDownList control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property SalesRepresantativeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerNewButton control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerNewButton As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerNewButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerEditButton control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerEditButton As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerEditButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerDeleteButton control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerDeleteButton As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDeleteButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerExportButton control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerExportButton As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerPagination control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerPagination As IPagination
            Get
                ' The control is cast to the IPagination interface, so the concrete pager class
                ' can vary as long as it implements it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerCodeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerTitleLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CategoryIDLabel1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CategoryIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' CategoryIDLabel1 is a separate ID from CategoryIDLabel. The Literal beside the
                ' filter and this sort control for the same field need distinct IDs, because the
                ' lookup is by ID alone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the SalesRepresantativeLabel1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property SalesRepresantativeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the SupportRepresantativeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerTypeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the WebPasswordLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property WebPasswordLabel As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' This is a Literal rather than a FieldSortControl, so this header offers no sort.
                ' The same holds for ExplanationsLabel.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the ExplanationsLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CustomerSinceLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CustomerSinceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CurrencyLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the ABNLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property ABNLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the ABNBranchLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property ABNBranchLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the GLIncomeAccountIDLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property GLIncomeAccountIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the TermsIDLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property TermsIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the BankAccountIDLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property BankAccountIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the TaxCodeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property TaxCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the UseCustomerTaxCodeLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property UseCustomerTaxCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CreditLimitLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CreditLimitLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the CurrentBalanceLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property CurrentBalanceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the TotalDepositsLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property TotalDepositsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the LastSaleDateLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property LastSaleDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the LastPaymentDateLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property LastPaymentDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        '''Gets a reference to the HighestInvoiceAmountLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Public ReadOnly Property HighestInvoiceAmountLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#End Region

#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' This returns Nothing when no row is selected. readWrite is passed on to the row control
    ''' unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
        Dim recControl As CustomerTableControlRecordControl = Me.GetSelectedRecordControl()
        If recControl Is Nothing Then
            Return Nothing
        End If

        Return recControl.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As CustomerTableControlRecordControl
        Dim recComp As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recComp Is Nothing Then
            Return Nothing
        End If

        ' This throws InvalidCastException if the selected component is not a
        ' CustomerTableControlRecordControl.
        Return CType(recComp, CustomerTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As CustomerTableControlRecordControl()
        Dim recComps() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1. For example, 3 components give indices 0 to 2, and 0
        ' components give an upper bound of -1, which VB treats as an empty array rather than an
        ' error.
        Dim recControls(recComps.Length - 1) As CustomerTableControlRecordControl
        Dim i As Integer
        For i = 0 To recComps.Length - 1
            ' Every child record component must be a CustomerTableControlRecordControl, or this
            ' cast throws partway through the loop.
            recControls(i) = CType(recComps(i), CustomerTableControlRecordControl)
        Next i
        Return recControls
    End Function

  ''' <summary>
  ''' This uses Shadows, not Overrides. Only callers holding a CustomerTableControl reference get
  ''' the BasePage type, while code using a Control reference reaches the base property.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		  Get
			  ' This throws InvalidCastException if the hosting page does not derive from
			  ' BasePage. Before the control is on a page, MyBase.Page is Nothing, and so is this
			  ' value.
			  Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		  End Get
	  End Property

#End Region

  End Class

End Namespace
