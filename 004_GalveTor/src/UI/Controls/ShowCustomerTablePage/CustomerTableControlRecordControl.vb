' Represents one customer row inside a table control. It gives typed access to the row's buttons,
' its selection radio button and its field literals, and it hands the row's record to the page as
' a CustomerRecord. Each accessor property searches this control's subtree by ID when it is read
' and casts the match, so nothing is cached. A renamed or retyped child in markup therefore
' surfaces only when its property is read. GetRecord delegates to the inherited GetRecordData and
' narrows its result, and Page narrows the inherited page to BasePage.
#Region "Using statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region


Namespace UI.Controls.ShowCustomerTablePage

''' <summary>
''' These attributes affect only designer and toolbox behaviour: children are persisted as nested
''' markup, and dropping the control from the toolbox emits the tag given in ToolboxData.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CustomerTableControlRecordControl runat=server></{0}:CustomerTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CustomerTableControlRecordControl
        Inherits BaseApplicationRecordControl
        
        
        ''' <summary>
        ''' Construction runs AddSpecialEventHookUps, so any handler wiring placed there is done
        ''' before the control is added to a page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps
        End Sub
        
        ''' <summary>
        ''' The body is empty here; it is where extra event wiring goes, and because it is public,
        ''' other code can call it as well.
        ''' </summary>
        Public Sub AddSpecialEventHookUps
        End Sub
        
        Public ReadOnly Property CustomerRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' The search starts at this control, so a control with the same ID elsewhere on
                ' the page is not found; CType raises InvalidCastException if the matched control
                ' is not an ImageButton.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property
        
        Public ReadOnly Property CustomerRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property
        
        Public ReadOnly Property CustomerRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' The radio button marks which row is selected in the table; like the other
                ' accessors, it is looked up again on every read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
        
        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The string keeps the spelling SalesRepresantative and has to match the control
                ' ID used in markup for the lookup to find it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CustomerType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        ''' <summary>
        ''' Return the updated/inserted record.  This method is used by the page to access this record
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
            ' GetRecordData is inherited from the base class, and readWrite is passed straight
            ' through to it.
            Dim r As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' When the base class yields no record, the caller gets Nothing rather than an
            ' exception.
            If (r Is Nothing) Then
                Return Nothing
            End If
            ' This narrowing assumes the row's record is a CustomerRecord; any other IRecord type
            ' raises InvalidCastException here.
            Return CType(r,GalveTor.Business.CustomerRecord)
        End Function
        
        ''' <summary>
        ''' The base page for this control instance.  We do this to avoid repeated casting.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows hides the inherited Page only for code that holds this type, so a
                ' base-class reference still returns the original property; the cast fails if the
                ' hosting page does not derive from BasePage.
                Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        
    End Class
End Namespace
