Option Strict On
Option Explicit On

Imports System
Imports System.Data.Common
Imports BaseClasses.Data

Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business
Imports GalveTor.Data


Namespace Data
 
''' <summary>
''' The generated superclass for the <see cref="ProductPictureSqlTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the <see cref="ProductPictureSqlTable"></see> class.
''' </remarks>
''' <seealso cref="BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter"></seealso>

Public Class BaseProductPictureSqlTable
	Inherits DynamicSQLServerAdapter

#Region "Constructors"

	''' <summary>
	''' Creates an Adapter.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Creates an Adapter which uses the connection named <paramref name="connectionName"/>.
	''' </summary>
    ''' <param name="connectionName">Specifies the database connection used by this table.</param>
	Public Sub New(ByVal connectionName As String)
		' The connection name goes to the base adapter. The parameterless constructor sets no
		' connection, so a caller assigns ConnectionName afterwards, as the table classes do with
		' their adapters.
		MyBase.New(connectionName)

	End Sub

#End Region

End Class
End Namespace
