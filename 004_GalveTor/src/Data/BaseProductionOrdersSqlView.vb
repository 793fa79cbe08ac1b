Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The generated superclass for the production orders SQL view.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.
''' </remarks>

Public Class BaseProductionOrdersSqlView
	Inherits DynamicSQLServerAdapter


#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the BaseProductionOrdersSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Instantiates a new instance of the BaseProductionOrdersSqlView class for the given connection.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		' Only this overload forwards a connection name. The parameterless one implicitly runs the
		' base's parameterless constructor.
		MyBase.New(connectionName)
	End Sub

#End Region

End Class

End Namespace
