Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.EventArgs
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls


Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports SeldeTia.Business


Namespace Data


''' <summary>
''' The BaseProductTreeSqlTable class is intended to encapsulate the ability to 
''' execute the SQL commands while adhering to the business rules outlined
''' in the <see cref="BaseProductTreeTable"></see>.
''' </summary>
Public Class BaseProductTreeSqlTable
	Inherits DynamicSQLServerAdapter

	''' <summary>
	''' Both constructors only forward to DynamicSQLServerAdapter. BaseProductTreeTable uses this
	''' one and sets ConnectionName afterwards.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub New(ByVal connectionName As String)
		MyBase.New(connectionName)
	End Sub


End Class

End Namespace
