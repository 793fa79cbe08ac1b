' Keeps one shared table object and makes serialization preserve it. GetObjectData records only a
' helper type, and when that helper is deserialized its GetRealObject returns Instance, so readers
' get the existing singleton instead of a new copy.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports BaseClasses.Data

Namespace Business


<Serializable()> _
Public Class RecruitingCurrentOpeningsTable
        Inherits BaseRecruitingCurrentOpeningsTable
        Implements ISerializable, BaseClasses.ISingleton
	
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        info.SetType(GetType(RecruitingCurrentOpeningsTable_SerializationHelper))
    End Sub

#Region "Constructor"

    ''' <summary>
    ''' Built once by the shared initializer; the private constructor below stops other code from
    ''' creating more.
    ''' </summary>
    Public Shared ReadOnly Instance As New RecruitingCurrentOpeningsTable()

    Private Sub New()


    End Sub

#End Region

    <Serializable()> _
    Private Class RecruitingCurrentOpeningsTable_SerializationHelper
        Implements IObjectReference

        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return RecruitingCurrentOpeningsTable.Instance
        End Function

    End Class

End Class

End Namespace
