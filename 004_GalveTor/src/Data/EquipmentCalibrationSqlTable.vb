Option Strict On
Option Explicit On
Imports BaseClasses

Namespace Data
	''' <summary>
	''' The EquipmentCalibrationSqlTable represents the EquipmentCalibration table.
	''' </summary>
	Public Class EquipmentCalibrationSqlTable
	   Inherits BaseEquipmentCalibrationSqlTable

#Region "Constructor Logic"

		''' <summary>
		''' Initializes a new instance of the EquipmentCalibrationSqlTable class.
		''' </summary>
		Public Sub New()
			' This only forwards to the base constructor; no connection name is given here.
			MyBase.New()
		End Sub

#End Region


	End Class

End Namespace
