Imports System.Data.SqlClient
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Class AddRecruitingJobQualificationPage

End Class

#End Region

End Namespace
