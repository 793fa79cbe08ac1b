#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Data

''' <summary>
''' An instance of the Table class.
''' </summary>
''' <seealso cref="GalveTor.Data.BaseSupplierSqlTable"/>
Public Class SupplierSqlTable
    Inherits BaseSupplierSqlTable

End Class

End Namespace
