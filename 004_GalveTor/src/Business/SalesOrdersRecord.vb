Imports System
Imports System.Data.SqlTypes

Imports GalveTor.Business

Namespace Business

''' <summary>
''' The generated subclass of the <see cref="BaseSalesOrdersRecord"></see> class.
''' </summary>
''' <remarks>
''' Use a <see cref="SalesOrdersRecord"></see> to get and set values of each field as well as
''' retrieving any related data. This class is also used for creating new records in the table.
''' </remarks>
<Serializable()> _
Public Class SalesOrdersRecord
	Inherits BaseSalesOrdersRecord

#Region " Constructors "

	''' <summary>
	''' Creates a new <see cref="SalesOrdersRecord"/> instance.
	''' </summary>
	Public Sub New()
	End Sub

#End Region

End Class

End Namespace
