#Region "Namespaces"

Imports System
Imports System.Runtime.Serialization
Imports BaseClasses.Data
Imports GalveTor.Business

#End Region

Namespace Business

#Region "ShowProductTablePageQuery Class"

''' <summary>
''' The "main" class for the <see cref="ShowProductTablePageQuery"></see> business entity.
'''
''' </summary>
''' <remarks>
''' The <see cref="ShowProductTablePageQuery"></see> class provides most of its functionality through methods inherited
''' from the generated <see cref="BaseShowProductTablePageQuery"></see> class.
''' </remarks>
''' <seealso cref="BaseShowProductTablePageQuery"></seealso>

<Serializable()> _
Public Class ShowProductTablePageQuery
	Inherits BaseShowProductTablePageQuery
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "System.Runtime.Serialization.ISerializable members"

	''' <summary>
	''' Same pattern as CorrectiveActionsView. No field data is written, and the helper below maps
	''' every deserialized copy back to Instance.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(ShowProductTablePageQuery.ShowProductTablePageQuery_SerializationHelper))
	End Sub

	<Serializable()> _
	Private Class ShowProductTablePageQuery_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

	    Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return ShowProductTablePageQuery.Instance
	    End Function
    End Class

#End Region

#Region "Constructors"

	''' <summary>
	''' Private, so the shared Instance field is the only way to obtain an object of this class.
	''' </summary>
	Private Sub New() 
	End Sub

#End Region

#Region "Instance"

	''' <summary>
	''' Returns the singleton instance of this class.
	''' </summary>
	''' <remarks>
	''' The singleton instance is created when the class is first used,
	''' and every subsequent call returns the same instance.
	''' </remarks>
	Public Shared ReadOnly Instance As ShowProductTablePageQuery = New ShowProductTablePageQuery()

#End Region

End Class

#End Region

End Namespace
