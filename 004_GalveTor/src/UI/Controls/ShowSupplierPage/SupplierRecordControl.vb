' Binds the supplier detail panel of the show-supplier page to typed handles. It exposes a dialog
' icon and title, then for each supplier field a Literal caption paired with a control that shows
' the value, all found by ID in this control's subtree when read. Most values are
' FieldValueLiteral, but Explanations is a FieldValueTextBox with five validators looked up beside
' it, which makes it the only input control in this class. GetRecord turns the base class's record
' data into a SupplierRecord, and Page gives a BasePage-typed view of the host page. Nothing is
' kept in fields; every member reads the live control tree.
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

Namespace UI.Controls.ShowSupplierPage

#Region "Record Control Class"

    ''' <summary>
    ''' ToolboxData's {0} becomes the registered tag prefix. PersistChildren(True) keeps the panel's
    ''' nested markup as child controls, which every lookup below depends on.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:SupplierRecordControl runat=server></{0}:SupplierRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class SupplierRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Construction runs only the base constructor and an empty hookup method, so no handlers
        ''' exist yet when the control is built.
        ''' </summary>
        Public Sub New()

            ' The explicit MyBase.New() has the same effect as the implicit call in the row
            ' classes.
            MyBase.New()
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
        ''' The icon and title are found the same way as the field controls. A control under the ID
        ''' with another type raises InvalidCastException, while a missing one gives Nothing.
        ''' </summary>
        Public ReadOnly Property SupplierDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property SupplierDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each field comes as a pair: a Literal caption property and a value property with a
        ''' related ID. Both are searched again on every access, since nothing is cached.
        ''' </summary>
        Public ReadOnly Property SupplierCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' FieldValueLiteral values like this one are display-only in this class; only Explanations
        ''' is typed as an editable text box.
        ''' </summary>
        Public ReadOnly Property SupplierCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SupplierTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SupplierTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The ID literal must match the markup ID character for character, including its spelling,
        ''' or the search will not find this control.
        ''' </summary>
        Public ReadOnly Property PurchaseRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PurchaseRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SupplierTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SupplierType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The only FieldValueTextBox here. Code reading the entered explanation text must use this
        ''' property, not a literal.
        ''' </summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This validator and the four after it are tied to Explanations only by their IDs. These
        ''' properties find them but do not run them.
        ''' </summary>
        Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Looked up by ID like the other validators. Changing the text box's markup ID means
        ''' updating all five validator IDs consistently, or these lookups find nothing.
        ''' </summary>
        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Same ID-based lookup; the cast throws if the markup places a different validator type
        ''' under this ID.
        ''' </summary>
        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Explanations, found by ID only.
        ''' </summary>
        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Explanations. Any server-side check it runs is wired
        ''' elsewhere, since this class attaches no handlers.
        ''' </summary>
        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption and value for the customer-since field; the value is display-only.
        ''' </summary>
        Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The ABN caption and value follow the same caption-and-value pairing, as do the branch
        ''' pair after them.
        ''' </summary>
        Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Overloads adds a typed accessor and passes readWrite straight through to GetRecordData.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As SupplierRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            ' Explicit no-data return; CType of Nothing would give Nothing too.
            If record Is Nothing Then
                Return Nothing
            End If
            ' Raises InvalidCastException if the bound record is not a SupplierRecord.
            Return CType(record, SupplierRecord)
        End Function


        ''' <summary>
        ''' Shadows the base Page with a BasePage-typed view. Callers using a base-class reference
        ''' still get the inherited property, and the cast throws if the host page is not a
        ''' BasePage.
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
