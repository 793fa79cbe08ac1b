' Displays one customer task record. Each property searches below this control for a child with a
' fixed ID string and casts it to an image, a literal or a field-value literal. GetRecord narrows
' the base record data to CustomerTaskRecord, and Page narrows the hosting page to BasePage.
' Nothing is cached, so every property read searches the control tree again.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports GalveTor.Business
Imports BaseClasses.Web.UI
Imports GalveTor.UI
Imports System.Web.UI.HtmlControls
Imports BaseClasses.Utils

#End Region


Namespace UI.Controls.ShowCustomerTaskPage

    ' Code for web control "CustomerTaskRecordControl".
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:CustomerTaskRecordControl runat=server></{0}:CustomerTaskRecordControl>"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class CustomerTaskRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Because the constructor calls AddSpecialEventHookUps, any handlers wired there exist
        ''' before the control is added to a page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ' Use this method to add event hookups 
        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property CustomerTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' If a child with this ID is some other control type, CType throws
                ' InvalidCastException. A Nothing result is returned as Nothing, so callers should
                ' check it before use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Label and value controls come in pairs: TaskIDLabel is a plain Literal and TaskID is a
        ''' FieldValueLiteral. The same naming holds for date, customer code, description, contact,
        ''' sales representative and explanations.
        ''' </summary>
        Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' This ID string must match the child control's ID exactly, so renaming the
                ' control means changing the string here too.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' This is the last label/value pair. A new field needs a property of the same shape with
        ''' its own ID string.
        ''' </summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' readWrite is passed straight to GetRecordData, and the IRecord it returns is narrowed to
        ''' the business record type.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord
            Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' When there is no record data, this returns Nothing rather than throwing, so callers
            ' must test for Nothing.
            If rec Is Nothing Then
                Return Nothing
            End If
            ' If the base returns a record of another class, this CType throws
            ' InvalidCastException.
            Return CType(rec, GalveTor.Business.CustomerTaskRecord)
        End Function

        ''' <summary>
        ''' Shadows hides the inherited Page, so callers get BasePage members without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' CType throws InvalidCastException if the hosting page does not derive from
                ' BasePage. While the control has no page, MyBase.Page is Nothing, and so is the
                ' result.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
