Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The superclass of MaintenanceMandatoryRequestBreakdownTable: reads its definition and exposes
''' the columns its record uses, by the index of the XML definition.
''' </summary>
<Serializable()> _
Public Class BaseMaintenanceMandatoryRequestBreakdownTable
    Inherits PrimaryKeyTable

    ''' <summary>
    ''' Set before Initialize runs, because instance field initializers run ahead of the constructor
    ''' body.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MaintenanceMandatoryRequestBreakdownDefinition.GetXMLString()

    Protected Sub New()
        ' Initialize does all setup here, so Instance below is fully configured as soon as it is
        ' constructed.
        Initialize()
    End Sub

    Protected Overridable Sub Initialize()
        Dim def As New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New TableDefinition
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceMandatoryRequestBreakdownTable")
        def.InitializeTableDefinition(Me.TableDefinition)
        ' The connection name must be read from the definition before it is copied onto the
        ' adapter two steps later.
        Me.ConnectionName = def.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord")
        Me.ApplicationName = "App_Code"
        ' The adapter is created before AdapterMetaData is read from it at the end of this method.
        Me.DataAdapter = New CyveNia.Data.MaintenanceMandatoryRequestBreakdownSqlTable()
        CType(Me.DataAdapter, CyveNia.Data.MaintenanceMandatoryRequestBreakdownSqlTable).ConnectionName = Me.ConnectionName
        ' This comes last because it needs the adapter built above.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

    Public ReadOnly Property RequestIDColumn() As NumberColumn
        Get
            ' CType throws InvalidCastException unless column 0 was built as a NumberColumn, which
            ' depends on RequestID having columnType Number in the definition.
            Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeColumn() As StringColumn
        Get
            ' Index 1 must stay BreakdownCode, a String column, or this cast fails or returns the
            ' wrong column.
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    Public ReadOnly Property ExplanationColumn() As StringColumn
        Get
            ' Explanation is column 2, the only column that is not a key and not required.
            Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

End Class

''' <summary>
''' Singleton table of a request's breakdowns.
''' </summary>
<Serializable()> _
Public Class MaintenanceMandatoryRequestBreakdownTable
    Inherits BaseMaintenanceMandatoryRequestBreakdownTable
    Implements ISingleton

    ''' <summary>
    ''' With this constructor private, only the Instance field below can create a
    ''' MaintenanceMandatoryRequestBreakdownTable.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Shared field initialization runs once per application domain, on first use of the type.
    ''' </summary>
    Public Shared ReadOnly Instance As MaintenanceMandatoryRequestBreakdownTable = New MaintenanceMandatoryRequestBreakdownTable()

End Class

End Namespace
