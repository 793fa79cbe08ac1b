#Region "Imports statements"

Option Strict On
' Imports for standard ASP.NET namespaces
Imports System


' Imports using Iron Speed Designer standard namespaces
Imports BaseClasses.Utils
' Imports using Iron Speed Designer namespaces that are specific to this application
Imports ZenvoVo.Business

Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.LargeListSelector

    ''' <summary>
    ''' Record control for one row of the large list selector, holding a select link and the item
    ''' text.
    ''' </summary>
    <System.Web.UI.PersistChildren(true), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.ToolboxData("<{0}:ItemsTableRecordControl runat=server></{0}:ItemsTableRecordControl>")> _
    Public Class ItemsTableRecordControl
        Inherits BaseApplicationRecordControl
#Region "Base class contructor"

        Public Sub New()

  
            Me.AddSpecialEventHookUps()

        End Sub
#End Region

#Region "Support for special events."

        Public Sub AddSpecialEventHookUps()
            
        End Sub

#End Region


#Region "Descendant event enablers"


#End Region

        ' This is where you put your custom code.


#Region "Each Row Controls"

''' <summary>
''' The link is looked up by ID on each access. The result is Nothing if it is missing, and the cast
''' fails if the control is not a LinkButton.
''' </summary>
Public ReadOnly Property SelectButtonCtl() As BaseClasses.Web.UI.WebControls.LinkButton
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SelectButtonCtl"), BaseClasses.Web.UI.WebControls.LinkButton)

    End Get
End Property
''' <summary>
''' This label shows the row's text. It uses the same lookup and cast rules as SelectButtonCtl.
''' </summary>
Public ReadOnly Property ItemTextCtl() As BaseClasses.Web.UI.WebControls.FieldValueLabel
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ItemTextCtl"), BaseClasses.Web.UI.WebControls.FieldValueLabel)

    End Get
End Property
#End Region

    End Class

   

End Namespace
