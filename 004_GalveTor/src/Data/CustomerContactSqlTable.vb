Option Strict On
Option Explicit On
Imports BaseClasses

Namespace Data
	''' <summary>
	''' The CustomerContactSqlTable represents the CustomerContact table.
	''' </summary>
	Public Class CustomerContactSqlTable
	   Inherits BaseCustomerContactSqlTable

#Region "Constructor Logic"

		''' <summary>
		''' Initializes a new instance of the CustomerContactSqlTable class.
		''' </summary>
		Public Sub New()
			' This only forwards to the base constructor; no connection name is given here.
			MyBase.New()
		End Sub

#End Region


	End Class

End Namespace
