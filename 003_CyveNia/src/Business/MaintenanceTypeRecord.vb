' Serializable record type adding nothing to BaseMaintenanceTypeRecord; its parameterless
' constructor only calls the base constructor.
Option Strict On
Option Explicit On

Imports System
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

	<Serializable()> _
	Public Class MaintenanceTypeRecord 
		Inherits BaseMaintenanceTypeRecord

		Public Sub New() 
			MyBase.New()
		End Sub

	End Class

End Namespace
