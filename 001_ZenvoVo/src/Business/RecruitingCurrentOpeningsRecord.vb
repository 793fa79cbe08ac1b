Option Strict On
Imports System
Imports BaseClasses

Imports ZenvoVo.Business

Namespace Business

'
' The RecruitingCurrentOpeningsRecord should be used to add custom 
' functionality that relates to a single record
' from one of the following views of the database:
'    RECRUITING_CURRENT_OPENINGS
'
<Serializable()> _
Public Class RecruitingCurrentOpeningsRecord

	Inherits BaseRecruitingCurrentOpeningsRecord

#Region "Constructors"

	'   Constructors

	Public Sub New()

		' All setup is done by BaseRecruitingCurrentOpeningsRecord. This class only makes a public
		' parameterless constructor available.
		MyBase.New()

	End Sub

#End Region

End Class

End Namespace
