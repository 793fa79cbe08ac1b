' Keeps QualityInspectionsView to one shared instance, including across serialization.
' GetObjectData writes only a helper type and no field data. On deserialization, the helper's
' GetRealObject returns the existing Instance, so no second copy is created.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports BaseClasses
Imports BaseClasses.Data

#End Region


Namespace Business

    ' There are no comments for QualityInspectionsView in the schema.
    <Serializable()> _
    Public Class QualityInspectionsView
        Inherits BaseQualityInspectionsView
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

        ' Helper class for deserialization
        Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) _
                Implements System.Runtime.Serialization.ISerializable.GetObjectData
            ' Redirecting to the helper type means the deserialized object is replaced by whatever
            ' the helper's GetRealObject returns.
            info.SetType(GetType(QualityInspectionsView.QualityInspectionsView_SerializationHelper))
        End Sub

        ''' <summary>
        ''' Private, so Instance is the only object outside code can reach.
        ''' </summary>
        Private Sub New()
            MyBase.New()
        End Sub

        Public Shared ReadOnly Instance As QualityInspectionsView = New QualityInspectionsView()

        <Serializable()> _
        Private Class QualityInspectionsView_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference

            Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object _
                    Implements System.Runtime.Serialization.IObjectReference.GetRealObject
                Return QualityInspectionsView.Instance
            End Function
        End Class

    End Class

End Namespace
