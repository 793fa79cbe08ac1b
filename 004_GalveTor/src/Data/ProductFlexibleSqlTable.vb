' Product flexible table exposing only its base's default-connection constructor.
Imports System

Namespace Data

    Public Class ProductFlexibleSqlTable
        Inherits BaseProductFlexibleSqlTable

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
