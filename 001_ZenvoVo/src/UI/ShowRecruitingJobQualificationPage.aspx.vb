' Gives this page strongly typed access to the current request's profile and application instance
' by casting the context's untyped values.
Imports System.Data.SqlClient
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Class ShowRecruitingJobQualificationPage

#Region "ASP.global_asax"
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws an InvalidCastException if the profile is not a DefaultProfile.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

#Region "Utility Functions"

#End Region
End Class

#End Region

End Namespace
