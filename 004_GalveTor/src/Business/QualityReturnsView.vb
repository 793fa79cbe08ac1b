Option Strict On
Option Explicit On

Imports System
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The QualityReturnsView class extends the BaseQualityReturnsView class.
	''' 
	''' </summary>
    <Serializable()> Public Class QualityReturnsView
        Inherits BaseQualityReturnsView
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton


    ''' <summary>
    ''' This method is called by the .Net framework during serialization.
    ''' </summary>
    ''' <param name="info">The serialization info</param>
    ''' <param name="context">The streaming context.</param>
    ''' <remarks>Special handling is needed when typed datasets contain 
    ''' relationships because they cannot be serialized by the framework. 
    ''' This method adds special handling for tables with relationships.
    ''' </remarks>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData

        ' Records only the helper type. GetRealObject then returns Instance, so deserializing
        ' never creates a second view object.
        info.SetType(GetType(QualityReturnsView.QualityReturnsView_SerializationHelper))

    End Sub

    'Private constructor for singleton pattern
    Private Sub New()
        ' Private, so Instance is the only QualityReturnsView.
        MyBase.New()

    End Sub

    ''' <summary>
    ''' The constant represents the singleton instance of the typed Table object.
    ''' </summary>
    Public Shared ReadOnly Instance As QualityReturnsView = New QualityReturnsView()

    <Serializable()> _
    Private Class QualityReturnsView_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject

            ' Returns the existing singleton, which keeps one shared view after deserialization.
            Return QualityReturnsView.Instance

        End Function

    End Class


    End Class

End Namespace
