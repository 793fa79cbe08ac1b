Option Strict On
Imports System
Imports BaseClasses

Imports ZenvoVo.Business

Namespace Business

'
' The RecruitingJobRecord should be used to add custom 
' functionality that relates to a single record
' in the table.
'
<Serializable()> _
Public Class RecruitingJobRecord

	Inherits BaseRecruitingJobRecord

#Region "Constructors"

	'   Constructors

	Public Sub New()
		' This constructor is Public so records can be created directly. The Protected base
		' constructor binds the new record to the shared RecruitingJobTable.
		MyBase.New()
	End Sub

#End Region


End Class ' End of class

End Namespace
