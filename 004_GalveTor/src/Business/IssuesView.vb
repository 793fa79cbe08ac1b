' Makes the issues view a single shared object: only code inside the class can call the private
' constructor, which it does just for Instance, and serialization writes a helper whose
' GetRealObject returns Instance, so deserializing yields that same object.
Option Strict On
Imports BaseClasses
Imports System.Runtime.Serialization

Namespace Business

<Serializable()> _
Public Class IssuesView
	Inherits BaseIssuesView
	Implements ISerializable, ISingleton

	Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
		info.SetType(GetType(IssuesView_SerializationHelper))
	End Sub

	Private Sub New()
		MyBase.New()
	End Sub

	Public Shared ReadOnly Instance As IssuesView = New IssuesView()

	<Serializable()> _
	Private Class IssuesView_SerializationHelper
		Implements IObjectReference

		Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			Return IssuesView.Instance
		End Function

	End Class

End Class

End Namespace
