Option Strict On
Option Explicit On


Imports System.Data.SqlClient

Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business


Namespace Data

  ''' <summary>
  ''' Adds nothing to BaseProductSqlTable; hand-written table code belongs here.
  ''' </summary>
  Public Class ProductSqlTable
    Inherits BaseProductSqlTable

    'This is where you put your custom code.

  End Class


End Namespace
