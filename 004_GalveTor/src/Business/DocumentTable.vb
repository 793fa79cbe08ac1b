' Provides the single shared DocumentTable that the base class's shared members use, and keeps it
' single across serialization. GetObjectData swaps in a helper type, and that helper's
' GetRealObject returns Instance.
Option Strict On
Option Explicit On


Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data.OrderByItem.OrderDir
Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business
  

<Serializable()> _
Public Class DocumentTable
    Inherits BaseDocumentTable
	Implements System.Runtime.Serialization.ISerializable
    Implements BaseClasses.ISingleton

    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, _
            ByVal context As System.Runtime.Serialization.StreamingContext) _
            Implements System.Runtime.Serialization.ISerializable.GetObjectData
			
        ' Records only the helper type and no table state, so deserializing yields the existing
        ' Instance instead of a second table.
        info.SetType(GetType(DocumentTable.DocumentTable_SerializationHelper))
    End Sub

    ' Store the one and only instance of DocumentTable here
    Public Shared ReadOnly Instance As DocumentTable = New DocumentTable()

    ' constructor
    Private Sub New()
    End Sub

   <Serializable()> _
   Private Class DocumentTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference
				
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return DocumentTable.Instance
        End Function
    End Class
End Class
End Namespace
