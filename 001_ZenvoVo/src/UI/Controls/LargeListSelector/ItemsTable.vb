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
    ''' Table control for the large list selector. PersistChildren(True) keeps nested child controls
    ''' as markup rather than as properties.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.PersistChildren(True)> _
    <System.Web.UI.ToolboxData("<{0}:ItemsTable runat=server></{0}:ItemsTable>")> _
    Public Class ItemsTable
        Inherits BaseApplicationTableControl

#Region "Base class contructor"

        Public Sub New()

            MyBase.New()
  
            ' This runs during construction, before child controls from markup are added, so
            ' hookups placed here cannot find them by ID.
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
    
    
#Region "Searching events"
    
	''' <summary>
	''' The control is looked up by ID on every access and is not cached. CType gives Nothing when
	''' the lookup returns Nothing, and throws InvalidCastException if a control with this ID is not
	''' an IThemeButton.
	''' </summary>
	Public ReadOnly Property SearchButtonCtl() As GalveTor.UI.IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SearchButtonCtl"), GalveTor.UI.IThemeButton)
		End Get
	End Property
    
    
#End Region


#Region "Context Pagination"

	''' <summary>
	''' Same per-access lookup as SearchButtonCtl. The result is Nothing when no match is found, and
	''' it throws if the match is not an IPagination.
	''' </summary>
	Public ReadOnly Property Pagination() As GalveTor.UI.IPagination
		Get
		    Return CType(MiscUtils.FindControlRecursively(Me, "Pagination"), GalveTor.UI.IPagination)
		End Get
	End Property

#End Region

    End Class


End Namespace
