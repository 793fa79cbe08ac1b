' Partial supplier page class whose constructor calls an empty hook method, a single place to add
' event wiring.
#Region " Imports "

Imports Microsoft.VisualBasic

#End Region

Namespace UI
  
#Region " Class Definition "
    
Partial Public Class AddSupplierPage
    Inherits BaseApplicationPage
    
#Region " Postback Event Handling "
	
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub
    
    Public Sub AddSpecialEventHookUps()
    End Sub
    
#End Region

End Class

#End Region
  
End Namespace
