' Serializable product record class that adds only a public parameterless constructor to
' BaseProductRecord.
Option Strict On
Imports System

Namespace Business

<Serializable()> _
Public Class ProductRecord
        Inherits BaseProductRecord

    Public Sub New()
    End Sub

End Class

End Namespace
