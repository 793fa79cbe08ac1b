' Displays one supplier task record on the show-supplier-task page. The child controls are reached
' through read-only helper properties, each of which looks up its control by a fixed string ID.
' GetRecord reads the bound record from the base record control and returns it as a
' SupplierTaskRecord. The constructor runs AddSpecialEventHookUps, so any handler wiring placed
' there happens as soon as an instance is built. Nothing is stored in fields: each property or
' method call goes back to the control tree or the base class.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

#End Region


Namespace UI.Controls.ShowSupplierTaskPage

#Region "Class SupplierTaskRecordControl"

'
' Represents a user control that displays a single record.
'
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:SupplierTaskRecordControl runat=server></{0}:SupplierTaskRecordControl>")> _
Public Class SupplierTaskRecordControl
    Inherits GalveTor.UI.BaseApplicationRecordControl
	
	#Region "Event Handlers"

	' 
	' This method hooks up event handlers for all non-synchronizing controls.
	' You can place your event handler code in this method. 
	' 
	Public Sub AddSpecialEventHookUps()
	End Sub
	
	
	#End Region
	

	
	#Region "Properties"
	
	
	#End Region
	

	#Region "Helper Properties"
	
		
    ''' <summary>
    ''' Each helper property runs MiscUtils.FindControlRecursively again on every read, because no
    ''' field keeps the result. Code that touches the same control often may want to hold it in a
    ''' local variable. The ID string must equal the control's ID in the markup, so renaming a
    ''' control there means changing the string here too.
    ''' </summary>
    Public ReadOnly Property SupplierTaskDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property	
		
    Public ReadOnly Property SupplierTaskDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property TaskIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    ''' <summary>
    ''' The value controls are FieldValueLiteral and their captions are Literal; each property is
    ''' cast to one of these. If the control found under an ID has another type, CType raises
    ''' InvalidCastException. If the lookup yields Nothing, CType passes Nothing through, so callers
    ''' should check for Nothing before using the control.
    ''' </summary>
    Public ReadOnly Property TaskID() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskID"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property TaskDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property TaskDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property SupplierCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property SupplierCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property TaskDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property TaskDescription() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescription"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property SupplierContactLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property SupplierContact() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContact"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property PurchasingRepresentativeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property PurchasingRepresentative() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    Public ReadOnly Property ExplanationsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property	
		
    Public ReadOnly Property Explanations() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Explanations"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property	
		
    ''' <summary>
    ''' Shadows hides the inherited Page with a BasePage-typed version. Code that reaches this
    ''' control through a base-class reference still gets the base Page property. The cast throws if
    ''' the page hosting this control is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage 
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property
	
	#End Region
	
    ''' <summary>
    ''' readWrite is passed unchanged to GetRecordData, so the caller decides whether it gets a
    ''' record it can change and save or one only for display. When no record is bound the method
    ''' returns Nothing instead of casting.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord
        Dim rec As Global.BaseClasses.IRecord = Me.GetRecordData(readWrite)
		
        If rec Is Nothing Then
            Return Nothing
        End If
        
        ' The cast only succeeds if the base class holds a SupplierTaskRecord or a subclass of it.
        ' Binding any other record type raises InvalidCastException here.
        Return CType(rec, GalveTor.Business.SupplierTaskRecord)
    End Function	
#Region " SupplierTaskRecordControl UserControl Constructor "
    Public Sub New()
        MyBase.New()
        ' Handlers are hooked up in the constructor, before the control is added to a page, so
        ' they are in place for the whole page lifecycle. AddSpecialEventHookUps has an empty body
        ' here, so this call wires no handlers.
        Me.AddSpecialEventHookUps()
    End Sub	

#End Region			
End Class
#End Region

End Namespace
