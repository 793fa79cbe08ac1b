' Supplies the single shared supplier-tree table object. The constructor is private and the object
' is exposed through the shared Instance field. Serialization writes a helper type in place of the
' table's state, and that helper resolves back to Instance when it is deserialized.
Imports System
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business
    
  ''' <summary>
  ''' Business object class for 'Supplier_Tree' table for the 'Rennenor' application.
  ''' </summary>
  <Serializable()> _
  Public Class SupplierTreeTable
    Inherits GalveTor.Business.BaseSupplierTreeTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "Custom Methods"

    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
      ' SetType makes the formatter record the helper type, so none of the table's fields are
      ' written out.
      info.SetType(GetType(SupplierTreeTable_SerializationHelper))
    End Sub

    <Serializable()> _
    Private Class SupplierTreeTable_SerializationHelper
      Implements System.Runtime.Serialization.IObjectReference
      Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
        ' Deserialization returns the existing singleton, so restored references share the live
        ' table rather than a copy.
        Return Instance
      End Function
    End Class

    Private Sub New()

    End Sub
  
    ''' <summary>
    ''' Creating this instance runs the base constructor and Initialize, which every shared helper
    ''' in the base class depends on.
    ''' </summary>
    Public Shared ReadOnly Instance As New SupplierTreeTable()
#End Region

 End Class

End Namespace
