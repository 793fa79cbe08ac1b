' Declares EmployeePositionSqlTable with no members of its own, so all its behavior comes from
' BaseEmployeePositionSqlTable.
Option Strict On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data

Namespace Data

Public Class EmployeePositionSqlTable
  Inherits BaseEmployeePositionSqlTable

End Class

End Namespace
