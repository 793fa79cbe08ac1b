' Gives typed access to the controls in one row of a customer table: row edit and view image
' buttons, a selection radio button, and literals showing customer fields. Each property searches
' the row's subtree by ID every time it is read and casts the result with CType. The row's data
' comes from the base class through GetRecord, which returns it as a CustomerRecord, read-only or
' editable depending on the flag. Page is exposed as a BasePage.
Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI
Imports System.ComponentModel

Imports CyveNia.Business
Imports CyveNia.Data
Imports CyveNia.UI
Imports CyveNia.UI.Controls.ShowCustomerTablePage

Namespace UI.Controls.ShowCustomerTablePage

  ''' <summary>
  ''' PersistChildren(True) keeps the row's nested markup as child controls, which the ID lookups in
  ''' this class depend on.
  ''' </summary>
  <ToolboxData("<{0}:CustomerTableControlRecordControl runat=server></{0}:CustomerTableControlRecordControl>")> _
  <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <PersistChildren(True)> _
  Public Class CustomerTableControlRecordControl
    Inherits BaseApplicationRecordControl
    ''' <summary>
    ''' The constructor runs the hook before the row is added to any page or table, so code placed
    ''' there cannot use Page or the row's child controls.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty here and not Overridable, so the constructor always runs this version.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Each accessor below repeats the same lookup with the full BaseClasses.Utils.MiscUtils path,
    ''' because this file does not import MiscUtils. A matching ID of the wrong control type throws
    ''' InvalidCastException, and a Nothing result is returned as Nothing.
    ''' </summary>
    Public ReadOnly Property CustomerRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property

    Public ReadOnly Property CustomerRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property

    ''' <summary>
    ''' The selection control is a TableControlRadioButton rather than a checkbox, and the lookup
    ''' must cast to exactly that type.
    ''' </summary>
    Public ReadOnly Property CustomerRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
      End Get
    End Property

    ''' <summary>
    ''' Each field literal is found by an ID equal to the property name. Renaming a literal in
    ''' markup without renaming its lookup string makes that property stop returning the control.
    ''' </summary>
    Public ReadOnly Property CustomerCode() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CustomerTitle() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CategoryID() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property SalesRepresantative() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property SupportRepresantative() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CustomerType() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property WebPassword() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPassword"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Explanations() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CustomerSince() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Currency() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ABN() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ABNBranch() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property GLIncomeAccountID() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountID"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property TermsID() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsID"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property BankAccountID() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountID"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property TaxCode() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCode"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property UseCustomerTaxCode() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCode"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CreditLimit() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimit"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CurrentBalance() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalance"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property TotalDeposits() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDeposits"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property LastSaleDate() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDate"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property LastPaymentDate() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDate"), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property HighestInvoiceAmount() As FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmount"), FieldValueLiteral)
      End Get
    End Property


    ''' <summary>
    ''' The base class loads the record; this overload only narrows it to CustomerRecord. A base
    ''' record of another type throws InvalidCastException, and Nothing passes through unchanged.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
      Return CType(MyBase.GetRecordData(readWrite), GalveTor.Business.CustomerRecord)
    End Function

    ''' <summary>
    ''' Same pattern as on the table control: it throws InvalidCastException on a page that is not a
    ''' BasePage and returns Nothing while the row is not yet on a page.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

  End Class

End Namespace
