Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The generated superclass for the <see cref="WarehouseReceiptsSqlView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="WarehouseReceiptsSqlView"></see> class.
''' </remarks>
''' <seealso cref="WarehouseReceiptsSqlView"></seealso>

Public Class BaseWarehouseReceiptsSqlView
	Inherits DynamicSQLServerAdapter


#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the BaseWarehouseReceiptsSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Instantiates a new instance of the BaseWarehouseReceiptsSqlView class for the given connection.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		' Passes the connection name on to DynamicSQLServerAdapter. The parameterless constructor
		' above implicitly runs the base's parameterless constructor instead.
		MyBase.New(connectionName)
	End Sub

#End Region

End Class

End Namespace
