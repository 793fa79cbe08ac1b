#Region "Imports statements"

Option Strict On
Option Explicit On


#End Region

Namespace UI

Public Class EditCustomerPage
   Inherits BaseApplicationPage
	
   
	 Public Sub New()
      ' Runs during construction, so handlers added there exist before any page event fires.
      Me.AddSpecialEventHookUps()
   End Sub

   ''' <summary>
   ''' Add special logic that gets executed when the page gets initialized
   ''' </summary>
   Public Sub AddSpecialEventHookUps()
      
      
   End Sub	
   
   
End Class
End Namespace
