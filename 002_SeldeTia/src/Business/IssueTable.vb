' Keeps one shared IssueTable, even through serialization: the table writes a helper type in place
' of its own data, and on deserialization that helper resolves back to the existing Instance.
Imports BaseClasses
Imports BaseClasses.Data
Imports System.Runtime.Serialization

Namespace Business


<Serializable()> _
Public Class IssueTable
    Inherits BaseIssueTable
    Implements ISerializable, ISingleton

    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        ' Recording only the helper's type makes deserialization build a helper instead of a
        ' second table.
        info.SetType(GetType(IssueTable.IssueTable_SerializationHelper))
    End Sub

    ''' <summary>
    ''' Private, so the class itself creates the only instance, through Instance.
    ''' </summary>
    Private Sub New()
    End Sub

    ' Singleton Pattern
    Public Shared ReadOnly Instance As IssueTable = New IssueTable()

    <Serializable()> _
    Private Class IssueTable_SerializationHelper
        Implements IObjectReference

        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            ' The deserializer replaces the helper with the shared table.
            Return IssueTable.Instance
        End Function

    End Class

End Class

End Namespace
