#Region "Imports statements"

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel
Imports System.Data.SqlClient

Imports CyveNia.Business
Imports CyveNia.UI
Imports CyveNia.Data.Utilities

#End Region

Namespace UI

#Region "Section 1: Do not modify this section."

    Partial Public Class Pagination
        Inherits BaseApplicationUserControl

        Implements IPagination

#Region "Section 2: You may modify the following code"

        ''' <summary>
        ''' These fields back the read-only properties below. Each getter returns its field as is,
        ''' so a field that is never set reads as Nothing. Renaming a field means changing its
        ''' property as well.
        ''' </summary>
        Protected _FirstPage As BaseClasses.Web.UI.WebControls.PagingControl
        ''' <summary>
        ''' FirstButton is an image button rather than a PagingControl, so a page reaches it through
        ''' FirstButton without going through FirstPage.
        ''' </summary>
        Protected _FirstButton As BaseClasses.Web.UI.WebControls.ImageButton
        Protected _PreviousPage As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _PreviousButton As BaseClasses.Web.UI.WebControls.ImageButton
        ''' <summary>
        ''' CurrentPage and TotalPages are held as PagingControl fields, while CurrentPageLabel and
        ''' TotalPagesLabel hold the Label controls that sit beside them.
        ''' </summary>
        Protected _CurrentPage As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _CurrentPageLabel As BaseClasses.Web.UI.WebControls.Label
        Protected _TotalPages As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _TotalPagesLabel As BaseClasses.Web.UI.WebControls.Label
        Protected _NextPage As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _NextButton As BaseClasses.Web.UI.WebControls.ImageButton
        Protected _LastPage As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _LastButton As BaseClasses.Web.UI.WebControls.ImageButton
        ''' <summary>
        ''' PageSize, the page-size text box and its two validators form one group that IPagination
        ''' exposes member by member, so callers can reach each control separately.
        ''' </summary>
        Protected _PageSize As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _PageSizeTextBox As BaseClasses.Web.UI.WebControls.TextBox
        ''' <summary>
        ''' Both validator fields keep their BaseClasses types because the matching properties
        ''' return exactly these types with no conversion.
        ''' </summary>
        Protected _PageSizeTextBoxRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected _PageSizeTextBoxNumberValidator As BaseClasses.Web.UI.WebControls.NumberValidator

        ''' <summary>
        ''' Typed as ThemeButton here, but exposed through PageSizeButton as IThemeButton, the type
        ''' IPagination asks for.
        ''' </summary>
        Protected _PageSizeButton As ThemeButton
        ''' <summary>
        ''' TotalItems and TotalItemsLabel close the list of controls, and each has its own
        ''' read-only property and IPagination member below.
        ''' </summary>
        Protected _TotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected _TotalItemsLabel As BaseClasses.Web.UI.WebControls.Label


#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Bindable, NotifyParentProperty and Content serialization tell the designer to treat the
        ''' child control's own settings as part of this control. The property has no setter, so
        ''' callers may change the control but not replace it. It implements IPagination.FirstPage,
        ''' so code holding only the interface still reaches it.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.FirstPage
            Get
                ' No null check is made, so callers holding only IPagination get Nothing here if
                ' the field has not been assigned.
                Return Me._FirstPage
            End Get
        End Property

        ''' <summary>
        ''' Part of IPagination, like the other buttons, labels, text box and validators.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.FirstButton
            Get
                ' Returns the field reference directly, so changes made through this property act
                ' on the same ImageButton instance the control holds.
                Return Me._FirstButton
            End Get
        End Property

        ''' <summary>
        ''' Category("Behavior") lists the property in that group of the designer's property grid,
        ''' and Bindable(True) marks it as one usually used for data binding.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PreviousPage
            Get
                ' Returns the stored PagingControl unchanged and creates nothing, so each call
                ' gives back the same instance.
                Return Me._PreviousPage
            End Get
        End Property

        ''' <summary>
        ''' The attribute set is the same on every property in this region, so the designer shows
        ''' and serializes all of them in the same way.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.PreviousButton
            Get
                ' Implements IPagination.PreviousButton with a property of the same name and type,
                ' so the interface member and this class member give the same object.
                Return Me._PreviousButton
            End Get
        End Property

        ''' <summary>
        ''' Read-only by design: a page can change the PagingControl's settings, but the reference
        ''' is kept in the control's own field.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.CurrentPage
            Get
                ' Reading this property never touches the page or view state; it only returns the
                ' held reference.
                Return Me._CurrentPage
            End Get
        End Property

        ''' <summary>
        ''' The label's type matches IPagination.CurrentPageLabel exactly, so no conversion happens
        ''' between the field and the interface.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.CurrentPageLabel
            Get
                ' Same getter pattern as the other properties: one field read, with no caching or
                ' lazy creation.
                Return Me._CurrentPageLabel
            End Get
        End Property

        ''' <summary>
        ''' TotalPages is declared with the same attributes as CurrentPage, so the designer handles
        ''' the two the same way.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalPages
            Get
                ' Gives the PagingControl reference as is; the caller decides how it is shown or
                ' changed.
                Return Me._TotalPages
            End Get
        End Property

        ''' <summary>
        ''' Unlike CurrentPageLabel, this label is outside IPagination.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalPagesLabel
            Get
                ' The Implements clause binds this getter to IPagination.TotalPagesLabel, so code
                ' typed as the interface reaches the label too.
                Return Me._TotalPagesLabel
            End Get
        End Property

        ''' <summary>
        ''' NextPage follows the same pattern as PreviousPage: a read-only PagingControl with
        ''' Content serialization.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.NextPage
            Get
                ' Returns the field without any check, so the result is Nothing whenever the field
                ' is.
                Return Me._NextPage
            End Get
        End Property

        ''' <summary>
        ''' The image button type is the BaseClasses one, as in the field declaration, so callers
        ''' receive that exact type.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.NextButton
            Get
                ' The getter is the only access path in this class; no setter or method writes the
                ' field.
                Return Me._NextButton
            End Get
        End Property

        ''' <summary>
        ''' LastPage has the same attributes and Implements pattern as FirstPage, giving callers one
        ''' uniform way to reach both ends.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.LastPage
            Get
                ' Returns the stored PagingControl directly.
                Return Me._LastPage
            End Get
        End Property

        ''' <summary>
        ''' Bound to IPagination.LastButton, so replacing the field type would also require changing
        ''' the interface signature.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.LastButton
            Get
                ' Gives the same ImageButton instance on every call, as long as the field is not
                ' reassigned.
                Return Me._LastButton
            End Get
        End Property

        ''' <summary>
        ''' PageSize is a PagingControl like the navigation members, not a number, so the size value
        ''' itself has to be read from the control.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PageSize
            Get
                ' PageSize is on IPagination. The text box and validators that edit it are reached
                ' only through Pagination itself, and the button is reached through
                ' PageSizeButton.
                Return Me._PageSize
            End Get
        End Property

        ''' <summary>
        ''' The text box is exposed as a control, so callers read or set its text through the
        ''' TextBox instance.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox Implements IPagination.PageSizeTextBox
            Get
                ' Implements IPagination.PageSizeTextBox, so interface holders can reach the
                ' page-size input directly.
                Return Me._PageSizeTextBox
            End Get
        End Property

        ''' <summary>
        ''' Exposed together with PageSizeTextBoxNumberValidator so a page can adjust validation of
        ''' the page-size box. Neither is reachable through IPagination.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator Implements IPagination.PageSizeTextBoxRequiredFieldValidator
            Get
                ' The Implements clause ties this getter to
                ' IPagination.PageSizeTextBoxRequiredFieldValidator, so it is available through
                ' the interface as well.
                Return Me._PageSizeTextBoxRequiredFieldValidator
            End Get
        End Property

        ''' <summary>
        ''' The number validator has the same attributes as its required-field companion above.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator Implements IPagination.PageSizeTextBoxNumberValidator
            Get
                ' Implements IPagination.PageSizeTextBoxNumberValidator; it returns the validator
                ' field without creating or configuring it.
                Return Me._PageSizeTextBoxNumberValidator
            End Get
        End Property

        ''' <summary>
        ''' Only this property declares a return type different from its field's type, so it is the
        ''' one place where the field's type and the interface's type have to fit together.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property PageSizeButton() As IThemeButton Implements IPagination.PageSizeButton
            Get
                ' Returns the ThemeButton field itself, widened to IThemeButton to satisfy
                ' IPagination.PageSizeButton.
                Return Me._PageSizeButton
            End Get
        End Property

        ''' <summary>
        ''' TotalItems belongs to IPagination, but its companion TotalItemsLabel does not.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalItems
            Get
                ' Returns the TotalItems PagingControl as stored.
                Return Me._TotalItems
            End Get
        End Property

        ''' <summary>
        ''' The label is typed as the BaseClasses Label to match IPagination.TotalItemsLabel
        ''' exactly.
        ''' </summary>
        <Bindable(True), _
         Category("Behavior"), _
         DefaultValue(""), _
         NotifyParentProperty(True), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalItemsLabel
            Get
                ' Implements IPagination.TotalItemsLabel, so this label is reachable through the
                ' interface like TotalItems.
                Return Me._TotalItemsLabel
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
