' Holds the one shared training events view in Instance, built when the type is first used.
' GetObjectData swaps in a small helper type on serialization, and that helper's GetRealObject
' returns Instance, so a deserialized reference resolves to the existing object rather than a
' copy.
Option Strict On
Imports BaseClasses
Imports System.Runtime.Serialization

Namespace Business

<Serializable()> _
Public Class TrainingEventsView
	Inherits BaseTrainingEventsView
	Implements ISerializable, ISingleton

	Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
		info.SetType(GetType(TrainingEventsView_SerializationHelper))
	End Sub

	Private Sub New()
		MyBase.New()
	End Sub

	Public Shared ReadOnly Instance As TrainingEventsView = New TrainingEventsView()

	<Serializable()> _
	Private Class TrainingEventsView_SerializationHelper
		Implements IObjectReference

		Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			Return TrainingEventsView.Instance
		End Function

	End Class

End Class

End Namespace
