Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The superclass of MaintenanceBreakdownTable: reads its definition.
''' </summary>
<Serializable()> _
Public Class BaseMaintenanceBreakdownTable
    Inherits PrimaryKeyTable

    ''' <summary>
    ''' This is an instance field initializer, so it runs after the PrimaryKeyTable constructor but
    ''' before the body of New calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MaintenanceBreakdownDefinition.GetXMLString()

    Protected Sub New()
        ' Initialize is Overridable. An override in a further subclass runs before that subclass's
        ' own field initializers, so it must not rely on them.
        Initialize()
    End Sub

    Protected Overridable Sub Initialize()
        Dim def As New XmlTableDefinition(TableDefinitionString)
        ' The empty TableDefinition must exist before InitializeTableDefinition fills it from the
        ' XML.
        Me.TableDefinition = New TableDefinition
        ' CreateQualifiedName gives "CyveNia.Business.MaintenanceBreakdownTable, App_Code", the
        ' exact text other definitions put in columnFKTable to reach this table.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceBreakdownTable")
        def.InitializeTableDefinition(Me.TableDefinition)
        Me.ConnectionName = def.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceBreakdownRecord")
        Me.ApplicationName = "App_Code"
        Me.DataAdapter = New CyveNia.Data.MaintenanceBreakdownSqlTable()
        CType(Me.DataAdapter, CyveNia.Data.MaintenanceBreakdownSqlTable).ConnectionName = Me.ConnectionName
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

End Class

''' <summary>
''' Singleton table of the breakdown codes.
''' </summary>
<Serializable()> _
Public Class MaintenanceBreakdownTable
    Inherits BaseMaintenanceBreakdownTable
    Implements ISingleton

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Built once when the type is first initialized. The private constructor keeps this the only
    ''' MaintenanceBreakdownTable object.
    ''' </summary>
    Public Shared ReadOnly Instance As MaintenanceBreakdownTable = New MaintenanceBreakdownTable()

End Class

End Namespace
