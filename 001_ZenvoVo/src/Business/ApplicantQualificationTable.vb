' Keeps exactly one shared instance of the applicant-qualification table. The constructor is
' private and the shared Instance field creates the object. Serialization writes only a helper
' type, and deserializing that helper hands back the same Instance, so a deserialized copy never
' becomes a second table object.
Imports Microsoft.VisualBasic
Imports System
Imports ZenvoVo.Business


Namespace Business

<Serializable()> _
Public Class ApplicantQualificationTable
	Inherits BaseApplicantQualificationTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton


#Region "Singleton Implementation"

    Private Sub GetObjectData(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Only the helper type is recorded, so deserialization yields whatever the helper returns
        ' instead of building a fresh copy of the table.
        info.SetType(GetType(ApplicantQualificationTable.ApplicantQualificationTable_SerializationHelper))

        ' No other values need to be added
    End Sub

    <Serializable()> _
     Private Class ApplicantQualificationTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Function GetRealObject(context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return ApplicantQualificationTable.Instance
        End Function
    End Class

    Private Sub New()
    End Sub

    Public Shared ReadOnly Instance As ApplicantQualificationTable = New ApplicantQualificationTable()

#End Region

End Class

End Namespace
