Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data

Namespace Data

    ''
    ' The ProductSqlTable is an extension of the BaseProductSqlTable object
    '</summary>

#Region "Implementation"
    Public Class ProductSqlTable
        Inherits BaseProductSqlTable

        ''' <summary>
        ''' The constructor is public, so unlike EquipmentTable each caller may create its own
        ''' ProductSqlTable.
        ''' </summary>
        Public Sub New()

        End Sub

#Region "Table Filters"

#End Region

    End Class
#End Region

End Namespace
