' Holds the one shared instance of this view in Instance, and makes deserialization hand back that
' same object: GetObjectData swaps in a helper type whose GetRealObject returns Instance.
Option Strict On
Imports BaseClasses
Imports System
Imports System.Runtime.Serialization
Imports GalveTor.Data

Namespace Business

  <Serializable()> _
  Public Class SalesOrdersView
    Inherits BaseSalesOrdersView
    Implements ISerializable, ISingleton
    
#Region "Custom Logic"
#End Region

#Region "Custom Behavior"
    ''' <summary>
    ''' Private constructor; the only call to it is the Instance field initializer below.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared ReadOnly Instance As SalesOrdersView = New SalesOrdersView
#End Region

#Region "Serialization Support"
    Protected Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
      info.SetType(GetType(SalesOrdersView_SerializationHelper))
    End Sub
    
    <Serializable()> Private class SalesOrdersView_SerializationHelper
      Implements IObjectReference
      Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
        Return SalesOrdersView.Instance
      End Function
    End Class

#End Region

  End Class

End Namespace
