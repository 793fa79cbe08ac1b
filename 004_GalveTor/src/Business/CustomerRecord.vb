' Concrete customer record adding only a public parameterless constructor.
Option Strict On

Imports GalveTor.Data

Namespace Business

<Serializable()>  _
Public Class CustomerRecord
  Inherits BaseCustomerRecord
#Region "Default Constructor"

	Public Sub New()
		MyBase.New()
	End Sub

#End Region
End Class

End Namespace
