' Keeps one shared accessor for the product tree table and makes deserialization return that same
' object. The private constructor stops other code from calling New, and the shared read-only
' Instance is created once, during type initialization. GetObjectData records a helper type whose
' GetRealObject hands back Instance instead of a copy.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


#End Region

  
Namespace Business
  
'  The interface for accessing ProductTreeTable
'
<Serializable()> _
Public Class ProductTreeTable
        Inherits BaseProductTreeTable
        Implements System.Runtime.Serialization.ISerializable
        Implements BaseClasses.ISingleton


        
#Region "Constructor"

    Private Sub New()
		    
        MyBase.New()
    End Sub
	
    Public Shared ReadOnly Instance As ProductTreeTable = New ProductTreeTable
    
    
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' No field data is stored; only the helper type is written, so deserializing needs nothing
        ' but that type.
        info.SetType(GetType(ProductTreeTable_SerializationHelper))
    End Sub

    <Serializable()> _
    Private Class ProductTreeTable_SerializationHelper
        Implements IObjectReference
        
        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return Instance
        End Function

    End Class

#End Region

End Class
	
End Namespace
