' Gives BaseCorrectiveActionsSqlView a public CorrectiveActionsSqlView subclass with a
' parameterless constructor.
Namespace Data

  Public Class CorrectiveActionsSqlView
    Inherits BaseCorrectiveActionsSqlView

#Region "Constructor"

    Public Sub New()
    End Sub

#End Region

  End Class

End Namespace
