Option Strict On
Option Explicit On

Imports CyveNia.Business
Imports CyveNia.UI

Namespace UI.Controls.ShowCustomerPage

''' <summary>
''' Runtime control that shows one customer record read-only. Each field appears as a Literal
''' caption (the "...Label" member) paired with a FieldValueLiteral that holds the value.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:CustomerRecordControl runat=server></{0}:CustomerRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class CustomerRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' The constructor runs AddSpecialEventHookUps once for each new instance. Whatever it attaches
  ''' is in place before the page sets up or binds this control.
  ''' </summary>
  Public Sub New()
    ' AddSpecialEventHookUps is not Overridable, so this call always runs the method declared in
    ' this class. A derived class that declares its own version with Shadows would not have that
    ' version run from this constructor.
    Me.AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Put extra event handlers here. As written, it attaches none.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()

  End Sub


  ''' <summary>
  ''' The icon and title form the dialog header. Unlike the field pairs below, they are a plain
  ''' Image and Literal rather than FieldValueLiteral controls, so neither holds a record value.
  ''' </summary>
  Public ReadOnly Property CustomerDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
    Get
      ' Every getter searches the child tree by ID each time it is read, so a method that uses a
      ' control several times should keep it in a local. CType passes Nothing through unchanged.
      ' It throws InvalidCastException if the ID belongs to a control of another type.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  Public ReadOnly Property CustomerDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The getter hands back the control instance itself. ReadOnly only stops the property from
      ' being assigned, so a caller can still change the returned control's text or visibility.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' From here on, members come in 23 caption/value pairs. Each ...Label Literal is the caption for
  ''' the property with the same name minus the suffix. For example, CustomerCodeLabel captions
  ''' CustomerCode.
  ''' </summary>
  Public ReadOnly Property CustomerCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      ' If the markup lacks this ID, the getter returns Nothing. A caller that reads
      ' CustomerCodeLabel.Text without checking for Nothing then gets a NullReferenceException.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The Global. prefix resolves the type's BaseClasses from the root namespace, so a namespace of
  ''' that name nested under the project cannot capture it. The MiscUtils call is written without
  ''' the prefix and resolves BaseClasses by normal lookup from the enclosing namespace.
  ''' </summary>
  Public ReadOnly Property CustomerCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' The ID string must match the markup ID exactly, as spelled, or the lookup fails at run
      ' time. Renaming one side alone still compiles.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' As a worked count, a method that sets both CustomerTitleLabel and CustomerTitle through these
  ''' properties runs two tree searches. Reading CustomerTitle.Text again afterwards runs a third.
  ''' </summary>
  Public ReadOnly Property CustomerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property CustomerTitle() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' This class does not turn the ID into a display name or format it. The literal shows whatever
  ''' text is placed in it.
  ''' </summary>
  Public ReadOnly Property CategoryIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property CategoryID() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' The search starts at Me, so a control with this ID elsewhere on the page but outside this
      ' control's tree is not found here.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property SalesRepresantativeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      ' This ID and the property name use the same spelling as the markup. Changing one without
      ' the others breaks the lookup.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property SalesRepresantative() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' The sales and support pairs follow the same shape. Each ID appears once as a quoted string, so
  ''' a text search for the quoted ID finds every lookup of it in this class.
  ''' </summary>
  Public ReadOnly Property SupportRepresantativeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantative() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' CustomerType is shown as text, not as a list. This class offers no control through which the
  ''' type could be picked or changed.
  ''' </summary>
  Public ReadOnly Property CustomerTypeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property CustomerType() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' The caption and the value are looked up under separate IDs. Hiding only WebPassword leaves
  ''' WebPasswordLabel visible unless the caller also hides the caption.
  ''' </summary>
  Public ReadOnly Property WebPasswordLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property WebPassword() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' This shows the stored web password field as it is in the record. The control does no
      ' masking of its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPassword"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ExplanationsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Explanations and its caption are found only within this control's own tree. A similarly named
  ''' control in another class on the page is a different control and is not affected.
  ''' </summary>
  Public ReadOnly Property Explanations() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Nothing in this class formats the date. How it reads on screen depends entirely on the text
  ''' placed into the literal.
  ''' </summary>
  Public ReadOnly Property CustomerSince() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property CurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Currency is a field of its own. The amount literals below are not combined with it here, so
  ''' the amounts carry no currency text unless the caller adds it.
  ''' </summary>
  Public ReadOnly Property Currency() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ABNLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' ABN and ABNBranch are looked up by separate literal strings. Renaming one of them in the
  ''' markup means changing only that one getter's string.
  ''' </summary>
  Public ReadOnly Property ABN() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ABNBranchLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property ABNBranch() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property GLIncomeAccountIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Like the other ...ID fields, this one is display-only here. The class holds no input control
  ''' through which the ID could be edited.
  ''' </summary>
  Public ReadOnly Property GLIncomeAccountID() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountID"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property TermsIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The value is read-only on screen. TermsIDLabel and TermsID can still be hidden or emptied
  ''' independently, because each is a separate control instance.
  ''' </summary>
  Public ReadOnly Property TermsID() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsID"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property BankAccountIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Same pattern as the fields above. A missing BankAccountID in the markup returns Nothing, while
  ''' a BankAccountID declared as another control type makes this getter throw.
  ''' </summary>
  Public ReadOnly Property BankAccountID() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountID"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property TaxCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' TaxCode and UseCustomerTaxCode are two independent literals. This class does not link them, so
  ''' showing one has no effect on the other.
  ''' </summary>
  Public ReadOnly Property TaxCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property UseCustomerTaxCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This value appears as a FieldValueLiteral rather than a check box. It is plain read-only text
  ''' on this control and cannot be toggled here.
  ''' </summary>
  Public ReadOnly Property UseCustomerTaxCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property CreditLimitLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The credit limit and the balance figures below are separate literals. This class does no
  ''' arithmetic on them, so no comparison of balance against limit is made here.
  ''' </summary>
  Public ReadOnly Property CreditLimit() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimit"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property CurrentBalanceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' CurrentBalance is shown exactly as its literal holds it. The class neither rounds nor signs
  ''' the amount.
  ''' </summary>
  Public ReadOnly Property CurrentBalance() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalance"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property TotalDepositsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' TotalDeposits is another stand-alone value literal. The caption and value stay separately
  ''' addressable, so one can be restyled without touching the other.
  ''' </summary>
  Public ReadOnly Property TotalDeposits() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDeposits"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property LastSaleDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The last sale and last payment dates are each a separate literal. This class neither formats
  ''' nor compares them.
  ''' </summary>
  Public ReadOnly Property LastSaleDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property LastPaymentDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The payment date pair has the same shape as the sale date pair above. Each read of either
  ''' property runs its own recursive search.
  ''' </summary>
  Public ReadOnly Property LastPaymentDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property HighestInvoiceAmountLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This is the last pair in the control. A new field would follow the same shape: a Literal
  ''' caption getter and a FieldValueLiteral value getter, each passing an ID string equal to the
  ''' markup ID.
  ''' </summary>
  Public ReadOnly Property HighestInvoiceAmount() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' The cast here targets FieldValueLiteral, while the caption getter above targets Literal.
      ' Swapping the two control types in the markup without updating these getters would break
      ' both casts.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmount"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property


  ' This method exposes the record data inside the control to other
  '   code inside this page. Use this to access the values of the fields
  '   in the record.
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord

    ' This throws InvalidCastException if the base class holds a record of a type other than
    ' CustomerRecord. readWrite is passed to GetRecordData unchanged.
    Return CType(MyBase.GetRecordData(readWrite), GalveTor.Business.CustomerRecord)

  End Function

  ''' <summary>
  ''' Shadows hides the base Page member only when code goes through this type. A reference typed as
  ''' the base class still gets the base member.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
    Get
      ' This throws InvalidCastException if the hosting page does not derive from BasePage.
      Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
    End Get
  End Property

End Class

End Namespace
