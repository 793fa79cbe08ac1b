#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI

#End Region

  
Namespace UI.Controls.ShowProductPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' Detail view of one product. Each field is a pair: a Literal caption whose ID ends in Label, and
''' a FieldValueLiteral holding the value. Both are found by ID on every access.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:ProductRecordControl runat=server></{0}:ProductRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductRecordControl
        Inherits BaseApplicationRecordControl
    
        ''' <summary>
        ''' This runs during construction, before the control is added to a page, so hook-ups must
        ''' not rely on Page or child controls.
        ''' </summary>
        Public Sub New()
            ' Visual Basic runs the implicit BaseApplicationRecordControl constructor before this
            ' call, so base initialization is complete here, but no child controls from markup
            ' exist yet.
            AddSpecialEventHookUps()
        End Sub
        
        ''' <summary>
        ''' The body is empty, so constructing the control attaches no handlers. Because the method
        ''' is Public, it can also be called after construction, and any AddHandler added here would
        ''' then attach a handler a second time.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The cast throws InvalidCastException if the bound record is not a ProductRecord.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ProductRecord
            ' The readWrite flag goes unchanged to the inherited GetRecordData. If that call
            ' yields Nothing, CType returns Nothing rather than throwing, so callers must check
            ' for Nothing before reading fields.
            Return CType(Me.GetRecordData(readWrite), ProductRecord)
        End Function
        
        ''' <summary>
        ''' The dialog icon and title are looked up the same way as the field controls and are not
        ''' tied to any record value.
        ''' </summary>
        Public ReadOnly Property ProductDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Nothing is cached, so every read of this property repeats the recursive search
                ' from Me. Code that uses the icon several times should hold it in a local. If the
                ' search yields Nothing, the CType passes Nothing through, and the failure comes
                ' later as a NullReferenceException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        
        Public ReadOnly Property ProductDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The title is typed as a Literal, not an Image. Swapping the two IDs in markup
                ' would make both casts throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' The ID strings must match the markup IDs exactly. A control found under the right ID but
        ''' with the wrong type makes CType throw.
        ''' </summary>
        Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Each caption property differs from its value property only by the Label suffix
                ' in the ID, for example ProductCodeLabel and ProductCode. Renaming one in markup
                ' without the other leaves a caption with no value, or the reverse.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' This property expects a FieldValueLiteral rather than a plain Literal, and the
                ' type is what separates value controls from captions. Markup that declares a
                ' plain Literal here makes this cast throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The name caption follows the same lookup pattern. A missing control shows up
                ' only when this property is read, not when the page loads.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' FindControlRecursively starts at Me, so it can reach controls nested inside
                ' containers of this control. The search begins here, so a control outside this
                ' record control is not reached unless the helper itself goes higher.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The value is held in a display literal. Nothing in this class turns the category
                ' ID into any other form, so whatever the binding code assigns is what gets shown.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property StockCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Like every value field except Explanations, StockCode is a read-only literal, so
                ' edits to it cannot come back through this control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CustomersPartCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomersPartCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The ID is written CustomersPartCode with no apostrophe or separator, and markup
                ' must use exactly this string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property UnitCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property UnitCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ProductTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ProductType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' ProductType is displayed as a literal. Any lookup text for the type has to be
                ' produced before it reaches this control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ShortDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ShortDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' ShortDescription is display-only, while the longer Explanations field is the
                ' editable one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' Explanations is the only field bound to a text box and the only one with validators, so
        ''' it is the single input on an otherwise display-only control.
        ''' </summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' This is the only property typed as FieldValueTextBox. If the markup turns
                ' Explanations into a literal, this cast throws, and so does any code that reads
                ' the text through it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' These five validator IDs follow the same pattern as the calibration row: the field name
        ''' followed by the validator kind.
        ''' </summary>
        Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Each validator is returned by its own lookup. This class does not call Validate
                ' on any of them, so when and whether they run is decided elsewhere.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' This validator is typed separately from the plain RequiredFieldValidator. Its ID
                ' must end in TextBoxMaxLengthValidator, or the search yields a different control
                ' or none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The value validator is looked up under its own ID. Deleting it from markup
                ' affects only code that reads this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The RecordControlCustomValidator and the plain CustomValidator below are
                ' distinct types under distinct IDs. Swapping their IDs in markup makes both casts
                ' throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This is the last of the Explanations validators. Any validator added to the
                ' markup gets no accessor unless a property like these is written for its ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' ActiveLabel returns to the plain caption pattern after the Explanations
                ' validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Active is displayed as a literal, so this control offers no input for changing
                ' it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        
        ''' <summary>
        ''' This shadows the base Page. It throws InvalidCastException if the host page is not a
        ''' BasePage, and gives Nothing before the control joins a page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' MyBase.Page reaches the real Page property that this Shadows member hides. Code
                ' holding the control as a plain Control still gets the unshadowed Page, because
                ' Shadows hides a member rather than overriding it.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class

#End Region
    
#Region "Section 2: You may safely modify the code in this section. It will not be regenerated unless you delete this entire section. Then any modifications you make will be lost."

    
#End Region

  
End Namespace
