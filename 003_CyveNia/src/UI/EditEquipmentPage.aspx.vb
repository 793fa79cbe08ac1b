' Defines an editing page whose constructor only runs an empty event hook-up method.
Namespace UI
  
Partial Public Class EditEquipmentPage

        Inherits BaseApplicationPage

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

#Region "Control Methods"

        ''' <summary>
        ''' The body is empty, so the constructor's call adds no handlers or state.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

    End Class
End Namespace
