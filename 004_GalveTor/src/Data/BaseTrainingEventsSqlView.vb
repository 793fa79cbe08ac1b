Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The generated superclass for the <see cref="TrainingEventsSqlView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="TrainingEventsSqlView"></see> class.
''' </remarks>
''' <seealso cref="TrainingEventsSqlView"></seealso>

Public Class BaseTrainingEventsSqlView
	Inherits DynamicSQLServerAdapter


#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the BaseTrainingEventsSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Instantiates a new instance of the BaseTrainingEventsSqlView class for the given connection.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		' Constructors are not inherited. TrainingEventsSqlView declares only a parameterless one,
		' so it cannot be created with a connection name through this overload.
		MyBase.New(connectionName)
	End Sub

#End Region

End Class

End Namespace
