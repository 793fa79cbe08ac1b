' Partial page class whose constructor runs the base page constructor and then
' AddSpecialEventHookUps, whose body is empty.
Option Strict On
Option Explicit On

Imports BaseClasses.Utils
Imports GalveTor.UI.Controls.ShowPurchaseOrdersTablePage

Namespace UI
Partial Public Class ShowPurchaseOrdersTablePage
    Inherits GalveTor.UI.BaseApplicationPage

#Region "Web Form Designer Generated Code" 
    Public Sub New()

        MyBase.New()

        AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' Public with an empty body, so calling it again after construction has no effect.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
#End Region 

#Region "Code for Control Invocation Events from the aspx file."

#End Region

#Region "AutoPostBackFilters"

#End Region


End Class
End Namespace
