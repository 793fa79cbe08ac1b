Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Data

''' <summary>
''' Custom database logic goes here; the base adapter does the rest.
''' </summary>
Public Class ProductRevisionSqlTable
  Inherits BaseProductRevisionSqlTable

  'This class is empty and is provided as a placeholder for you to add custom database logic, if any.

End Class
End Namespace
