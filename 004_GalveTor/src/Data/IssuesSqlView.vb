Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Data

''' <summary>
''' Custom database logic goes here; the base class sets up the adapter.
''' </summary>
Public Class IssuesSqlView
  Inherits BaseIssuesSqlView

  'This class is empty and is provided as a placeholder for you to add custom database logic, if any.

End Class
End Namespace
