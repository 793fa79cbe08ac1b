#Region "Imports statements"

Option Strict On
Option Explicit On


#End Region

Namespace UI

Public Partial Class AddCustomerPage
   Inherits BaseApplicationPage
   
   ''' <summary>
   ''' The designer half implements IRequiresSessionState, so session state is readable and writable
   ''' here.
   ''' </summary>
   Public Sub New()
      Me.AddSpecialEventHookUps()
   End Sub
   
   ''' <summary>
   ''' Add special logic that gets executed when the page gets initialized
   ''' </summary>
   Public Sub AddSpecialEventHookUps()
      
      
   End Sub	
	
   
End Class
End Namespace
