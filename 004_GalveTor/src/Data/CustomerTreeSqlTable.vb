Option Strict On
Option Explicit On
Imports BaseClasses

Namespace Data
	''' <summary>
	''' The CustomerTreeSqlTable represents the CustomerTree table.
	''' </summary>
	Public Class CustomerTreeSqlTable
	   Inherits BaseCustomerTreeSqlTable

#Region "Constructor Logic"

		''' <summary>
		''' Initializes a new instance of the CustomerTreeSqlTable class.
		''' </summary>
		Public Sub New()
			' This only forwards to the base constructor; the adapter gets no connection name
			' here.
			MyBase.New()
		End Sub

#End Region


	End Class

End Namespace
