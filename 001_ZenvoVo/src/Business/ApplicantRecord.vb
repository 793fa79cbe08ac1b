' Declares an applicant record type whose behavior comes entirely from BaseApplicantRecord.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business
	
	''' <summary>
	''' Marked serializable; it adds no members of its own.
	''' </summary>
	<Serializable()> _
	Public Class ApplicantRecord
		Inherits BaseApplicantRecord

	End Class

End Namespace
