' Defines two web controls for a large-list selector: a table control and a row control used for
' each item. Each constructor calls AddSpecialEventHookUps, which is empty in both classes, so no
' handlers are attached when a control is created. The properties look up child controls by fixed
' ID strings, starting the search at the control itself, and cast the result to the interface or
' control type they expect.
#Region "Imports statements"

    Option Strict On
    Imports System
    Imports System.ComponentModel
    Imports System.Web.UI
    Imports BaseClasses
    Imports BaseClasses.Web.UI.WebControls
    Imports BaseClasses.Utils
    
    Imports GalveTor
    
#End Region


Namespace UI.Controls.LargeListSelector

''' <summary>
'''  Base class that encapsulates the table and associated events in the UI.
''' </summary>
<ToolboxData("<{0}:ItemsTable runat=server></{0}:ItemsTable>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), PersistChildren(True)> _
Public Class ItemsTable
        Inherits BaseApplicationTableControl
        
#Region "Event Handler Delegates; Do not modify this section."
        
    Public Sub New()
        ' AddSpecialEventHookUps has an empty body here, so building the table does no extra
        ' wiring.
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub
    
#End Region

    
#Region "Section 3: Do not modify this section."

    
    Public ReadOnly Property SearchButtonCtl() As GalveTor.UI.IThemeButton
        Get
            ' The property stores nothing, so the search runs again on every read. If a control
            ' with this ID exists but has a different type, CType throws InvalidCastException.
            Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SearchButtonCtl"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property Pagination() As GalveTor.UI.IPagination
        Get
            ' The ID string must match the markup exactly, or the search will not find the pager.
            Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), GalveTor.UI.IPagination)
        End Get
    End Property

#End Region

    
End Class


#Region "Section 4: Do not modify this section."

    
''' <summary>
'''  Base class that encapsulates the row in the UI.
''' </summary>
<ToolboxData("<{0}:ItemsTableRecordControl runat=server></{0}:ItemsTableRecordControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), PersistChildren(True)> _
Public Class ItemsTableRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
    Public Sub AddSpecialEventHookUps()
    End Sub
    

#Region "Section 3: Do not modify this section."

    
    Public ReadOnly Property SelectButtonCtl() As Global.BaseClasses.Web.UI.WebControls.LinkButton
        Get
            ' Me is passed as the search root, so the search starts at this row control rather
            ' than the page.
            Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SelectButtonCtl"), Global.BaseClasses.Web.UI.WebControls.LinkButton)
        End Get
    End Property
    
    
    Public ReadOnly Property ItemTextCtl() As Global.BaseClasses.Web.UI.WebControls.FieldValueLabel
        Get
            Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ItemTextCtl"), Global.BaseClasses.Web.UI.WebControls.FieldValueLabel)
        End Get
    End Property
       
    
#End Region

    
End Class

#End Region

End Namespace
