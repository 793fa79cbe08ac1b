Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The subclass class associated with the <see cref="BaseQualityReturnsSqlView"></see> class.
''' </summary>
''' <remarks>
''' Use this class to provide additional functionality not present in the superclass.
''' </remarks>
''' <seealso cref="BaseQualityReturnsSqlView"></seealso>

Public Class QualityReturnsSqlView
	Inherits BaseQualityReturnsSqlView

#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the QualityReturnsSqlView class.
	''' </summary>
	Public Sub New()
	End Sub

#End Region

End Class

End Namespace
