Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The generated superclass for the <see cref="QualityReturnsSqlView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="QualityReturnsSqlView"></see> class.
''' </remarks>
''' <seealso cref="QualityReturnsSqlView"></seealso>

Public Class BaseQualityReturnsSqlView
	Inherits DynamicSQLServerAdapter


#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the BaseQualityReturnsSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Instantiates a new instance of the BaseQualityReturnsSqlView class for the given connection.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		' Constructors are not inherited. QualityReturnsSqlView declares only a parameterless one,
		' so it cannot be created with a connection name through this overload.
		MyBase.New(connectionName)
	End Sub

#End Region

End Class

End Namespace
