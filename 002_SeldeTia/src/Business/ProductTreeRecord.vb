' Record type for product tree rows. All of its behaviour comes from BaseProductTreeRecord, and it
' is marked serializable so its instances can be serialized.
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
#Region "ProductTreeRecord Class"
	<Serializable()> _
	Public Class ProductTreeRecord
		Inherits BaseProductTreeRecord
		' All functionality goes in this class.

	End Class
#End Region

End Namespace
