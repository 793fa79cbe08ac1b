Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The subclass class associated with the <see cref="BaseSalesOrdersSqlView"></see> class.
''' </summary>
''' <remarks>
''' Use this class to provide additional functionality not present in the superclass.
''' </remarks>
''' <seealso cref="BaseSalesOrdersSqlView"></seealso>

Public Class SalesOrdersSqlView
	Inherits BaseSalesOrdersSqlView

#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the SalesOrdersSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

#End Region

End Class

End Namespace
