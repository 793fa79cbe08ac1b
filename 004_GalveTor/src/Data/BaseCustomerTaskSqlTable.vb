Option Strict On
Option Explicit On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data
	''' <summary>
	''' The BaseCustomerTaskSqlTable represents the CustomerTask table.
	''' </summary>
	Public Class BaseCustomerTaskSqlTable
		Inherits DynamicSQLServerAdapter

#Region "Constructor Logic"

		''' <summary>
		''' Initializes a new instance of the BaseCustomerTaskSqlTable class.
		''' </summary>
		Public Sub New()
			' Without a name, the base adapter's own default applies. Table classes such as
			' BaseRevisionTable assign ConnectionName to their adapters after construction.
			MyBase.New()
		End Sub

		''' <summary>
		''' Initializes a new instance of the BaseCustomerTaskSqlTable class.
		''' </summary>
		''' <param name="connectionName">
		''' connection name from the web.config file.
		''' </param>
		Public Sub New(connectionName As String)
			MyBase.New(connectionName)
		End Sub

#End Region

	End Class
End Namespace
