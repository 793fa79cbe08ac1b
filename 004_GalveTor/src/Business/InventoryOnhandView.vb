' Holds the single shared InventoryOnhandView in Instance and serializes it as a helper that
' resolves back to that same object.
#Region " Imports "

Imports System
Imports System.Web

Imports BaseClasses.Data

Imports GalveTor.Business

#End Region


Namespace Business
	
''' <summary>
''' The _InventoryOnhandView static class file provides a place to write class customizations for the <see cref="InventoryOnhandView"></see> class.
''' </summary>
''' <seealso cref="InventoryOnhandView"></seealso>

<Serializable()> _
Public Class InventoryOnhandView
		Inherits BaseInventoryOnhandView

		Implements Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "Shared methods and properties"

	''' <summary>
	''' Writes no field data; SetType makes deserialization build the helper class instead.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(InventoryOnhandView_SerializationHelper))
	End Sub

	Private Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Built once on first use of the class; the base constructor runs Initialize, so the
	''' definition and adapter are ready.
	''' </summary>
	Public Shared ReadOnly Instance As InventoryOnhandView = New InventoryOnhandView()

#End Region

	<Serializable()> _
	Private Class InventoryOnhandView_SerializationHelper : Implements Runtime.Serialization.IObjectReference
		
		''' <summary>
		''' Returns the existing Instance, so deserializing never yields a second copy.
		''' </summary>
		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements Runtime.Serialization.IObjectReference.GetRealObject
			return InventoryOnhandView.Instance
		End Function
		
	End Class
	
End Class
	
End Namespace
