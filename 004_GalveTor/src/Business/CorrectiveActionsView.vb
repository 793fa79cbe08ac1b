#Region "Namespaces"

Imports System
Imports System.Runtime.Serialization
Imports BaseClasses.Data
Imports GalveTor.Business

#End Region

Namespace Business

#Region "CorrectiveActionsView Class"

''' <summary>
''' The "main" class for the <see cref="CorrectiveActionsView"></see> business entity.
'''
''' </summary>
''' <remarks>
''' The <see cref="CorrectiveActionsView"></see> class provides most of its functionality through methods inherited
''' from the generated <see cref="BaseCorrectiveActionsView"></see> class.
''' </remarks>
''' <seealso cref="BaseCorrectiveActionsView"></seealso>

<Serializable()> _
Public Class CorrectiveActionsView
	Inherits GalveTor.Business.BaseCorrectiveActionsView
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "Shared convenience methods to obtain a reference to the singleton instance"

	''' <summary>
	''' Returns the singleton instance of this class.
	''' </summary>
	''' <remarks>
	''' The singleton instance is created when the class is first used,
	''' and every subsequent call returns the same instance.
	''' </remarks>
	Public Shared ReadOnly Instance As CorrectiveActionsView = New CorrectiveActionsView()

	''' <summary>
	''' Writes no field data. It only redirects deserialization to the helper type, so the table
	''' definition is never stored with the object.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(CorrectiveActionsView.CorrectiveActionsView_SerializationHelper))
	End Sub

	<Serializable()> _
	Private Class CorrectiveActionsView_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

	    ''' <summary>
	    ''' Deserialization resolves to the existing Instance, so reading a serialized reference
	    ''' never produces a second copy of the singleton.
	    ''' </summary>
	    Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return CorrectiveActionsView.Instance
	    End Function
    End Class

#End Region

#Region "Convenience methods to get/set values of fields"

#End Region

#Region "Convenience methods to get field names"

#End Region

#Region "Helper methods"

#End Region

#Region "Private Members"

	''' <summary>
	''' Private, so Instance is the only object of this class.
	''' </summary>
	Private Sub New() ' singleton
	End Sub

#End Region

End Class

#End Region

End Namespace
