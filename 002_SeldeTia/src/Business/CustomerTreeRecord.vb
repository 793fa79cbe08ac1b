' Record type for customer tree rows. All of its behaviour comes from BaseCustomerTreeRecord, and
' it is marked serializable so its instances can be serialized.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System
Imports System.Data.SqlClient
Imports System.Web

Imports SeldeTia.Data

#End Region

Namespace Business
#Region "CustomerTreeRecord Class"
	<Serializable()> _
	Public Class CustomerTreeRecord
		Inherits BaseCustomerTreeRecord
		' All functionality goes in this class.

	End Class
#End Region

End Namespace
