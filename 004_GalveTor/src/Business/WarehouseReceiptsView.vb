' Makes the warehouse receipts view one process-wide object that stays the same object through
' serialization. The private constructor leaves Instance as the only object this class builds.
' GetObjectData records a helper type in place of the view's data, and on deserialization the
' helper's GetRealObject returns Instance, so readers get the existing shared object and never a
' copy.
#Region "Imports statements"

Option Strict On

Imports BaseClasses
Imports System.Web
Imports System.Web.UI
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Imports GalveTor.Business

#End Region

Namespace Business
  
'
' Single shared instance of the warehouse receipts view.
'
<Serializable()> _
Public Class WarehouseReceiptsView 
        Inherits BaseWarehouseReceiptsView
        Implements ISingleton, Runtime.Serialization.ISerializable

#Region "Serialization"
          
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements Runtime.Serialization.ISerializable.GetObjectData
        info.SetType(GetType(WarehouseReceiptsView_SerializationHelper))
    End Sub

    <Serializable()> _
    Private Class WarehouseReceiptsView_SerializationHelper
        Implements IObjectReference
        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return WarehouseReceiptsView.Instance
        End Function
    End Class
#End Region

    ''' <summary>
    ''' Created during type initialization; every deserialized reference resolves to this object
    ''' through the helper above.
    ''' </summary>
    Public Shared ReadOnly Instance As New WarehouseReceiptsView
    Private Sub New()
    End Sub
    
    
End Class

End Namespace
