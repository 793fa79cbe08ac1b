' Keeps exactly one CustomerContactTable in the process, reachable through Instance; the private
' constructor stops other code from creating more. Serialization writes a helper type in place of
' the table's data.
Option Strict On
Imports Microsoft.VisualBasic
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The CustomerContactTable class.
''' </summary>
<Serializable()> _
Public Class CustomerContactTable
    Inherits BaseCustomerContactTable
    Implements ISerializable, ISingleton

#Region "Class Implementation"

    ''' <summary>
    ''' Only the helper type is recorded. On deserialization the helper turns back into the existing
    ''' Instance, so a round trip never yields a second table object.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements ISerializable.GetObjectData
        info.SetType(GetType(CustomerContactTable_SerializationHelper))
    End Sub

    <Serializable()> Private Class CustomerContactTable_SerializationHelper
        Implements IObjectReference
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return CustomerContactTable.Instance
        End Function
    End Class
    ''' <summary>
    ''' The base constructor runs table setup, so this runs only once, when Instance is first
    ''' initialized.
    ''' </summary>
    Private Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The singleton instance of the CustomerContactTable class.
    ''' </summary>
    Public Shared ReadOnly Instance As CustomerContactTable = New CustomerContactTable()

#End Region

End Class

End Namespace
