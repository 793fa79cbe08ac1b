Option Strict On
Imports System
Imports BaseClasses

Imports ZenvoVo.Business

Namespace Business

'
' The RecruitingWebSecurityRecord should be used to add custom 
' functionality that relates to a single record
' in the table.
'
<Serializable()> _
Public Class RecruitingWebSecurityRecord

	Inherits BaseRecruitingWebSecurityRecord

#Region "Constructors"

	'   Constructors

	Public Sub New()
		' This Public constructor calls the Protected base one, which ties the record to the
		' shared RecruitingWebSecurityTable.
		MyBase.New()
	End Sub

#End Region


End Class ' End of class

End Namespace
