' Partial page class inheriting BaseApplicationPage, whose constructor only calls an event hook-up
' routine.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls
Imports System.Data.SqlClient

#End Region

Namespace UI

#Region "Section 1: Do not modify this section."

    Partial Public Class ShowEquipmentPage
        Inherits BaseApplicationPage

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so constructing the page attaches no handlers here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

    End Class

#End Region

End Namespace
