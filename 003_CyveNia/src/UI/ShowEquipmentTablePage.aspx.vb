' Partial page class for the equipment table, inheriting BaseApplicationPage, whose constructor
' only calls an event hook-up routine.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls
Imports System.Data.SqlClient

#End Region

Namespace UI

#Region "Section 1: Do not modify this section."

    Partial Public Class ShowEquipmentTablePage
        Inherits BaseApplicationPage

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' It has no body, so construction wires up no extra events here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

    End Class

#End Region

End Namespace
