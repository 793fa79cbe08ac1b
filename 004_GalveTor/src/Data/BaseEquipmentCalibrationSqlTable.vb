Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

''' <summary>
''' The generated superclass for the <see cref="EquipmentCalibrationSqlTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use <see cref="EquipmentCalibrationSqlTable">EquipmentCalibrationSqlTable.Instance</see>.
''' </remarks>
Public Class BaseEquipmentCalibrationSqlTable
        Inherits DynamicSQLServerAdapter

#Region "Constructors"

    ''' <summary>
    ''' No connection name is passed here. Use the other constructor to bind one at construction
    ''' time.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub
       
    ''' <summary>
    ''' connectionName is forwarded unchanged to DynamicSQLServerAdapter.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub

#End Region
    
End Class
End Namespace
