' Stand-in for the outside runtime library BaseClasses: root namespace (interfaces, events, Global).
' Written from the program's callers; only the members they use.
Namespace BaseClasses

    Public Interface ISingleton
    End Interface

    Public Interface ITable
        ReadOnly Property TableDefinition() As Data.TableDefinition
        Function GetRecordList(ByVal filter As Data.BaseFilter, ByVal orderBy As Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ArrayList
        Function GetRecordList(ByVal filter As Data.BaseFilter, ByVal orderBy As Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRows As Integer) As ArrayList
    End Interface

    Public Interface IRecord
        ReadOnly Property TableAccess() As ITable
        Function GetString(ByVal col As Data.BaseColumn) As String
        Function GetValue(ByVal col As Data.BaseColumn) As Data.ColumnValue
        Sub SetString(ByVal value As String, ByVal col As Data.BaseColumn)
        Sub Create()
    End Interface

    Public Interface IPrimaryKeyRecord
        Inherits IRecord
        Function GetID() As Data.KeyValue
    End Interface

    Public Interface IRecordSource
        Function GetRecordData(ByVal readWrite As Boolean) As IRecord
    End Interface

    Public Interface IRecordComponent
        Inherits IRecordSource
    End Interface

    Public Interface IUserTable
        ReadOnly Property UserIdColumn() As Data.BaseColumn
        Function GetRecordList(ByVal userId As String, ByVal filter As Data.BaseFilter, ByVal orderBy As Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRows As Integer) As ArrayList
    End Interface

    Public Interface IUserIdentityTable
        Inherits IUserTable
        ReadOnly Property UserNameColumn() As Data.BaseColumn
        ReadOnly Property UserPasswordColumn() As Data.BaseColumn
        ReadOnly Property UserEmailColumn() As Data.BaseColumn
        Function GetUserRoleTable() As IUserRoleTable
        Function GetRecordList(ByVal userName As String, ByVal userPassword As String, ByVal filter As Data.BaseFilter, ByVal orderBy As Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRows As Integer) As ArrayList
    End Interface

    Public Interface IUserRoleTable
    End Interface

    Public Interface IUserRecord
        Function GetUserId() As String
    End Interface

    Public Interface IUserIdentityRecord
        Inherits IUserRecord
        Function GetUserName() As String
        Function GetUserPassword() As String
        Function GetUserEmail() As String
        Function GetUserRoles() As String()
    End Interface

    Public Interface IUserRoleRecord
        Function GetUserRole() As String
    End Interface

    Public Interface IEventConsumer
    End Interface

    Public Interface IEventProducer
    End Interface

    ''' <summary>An application event raised by a button and handed to its SenderButton_ApplicationEvent handler.</summary>
    Public Class ApplicationEventArgs
        Inherits EventArgs

        Private ReadOnly _name As String
        Private ReadOnly _source As Object

        Public Sub New(ByVal customEventName As String, ByVal eventSource As Object)
            _name = customEventName
            _source = eventSource
        End Sub

        Public ReadOnly Property CustomEventName() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property EventSource() As Object
            Get
                Return _source
            End Get
        End Property

        ''' <summary>Subscribes a table control to a search control. A table control already re-queries when the search
        ''' text inside it changes (TableControl.OnLoad), so there is nothing more to record.</summary>
        Public Shared Sub RegisterEventConsumer(ByVal consumer As IEventConsumer, ByVal producer As IEventProducer, ByVal flag As Boolean)
        End Sub
    End Class

    ''' <summary>The application class behind Global.asax.</summary>
    Public Class [Global]
        Inherits System.Web.HttpApplication

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

End Namespace

Namespace BaseClasses.Util
End Namespace
Namespace BaseClasses.Site
End Namespace
Namespace BaseClasses.Collections
End Namespace
Namespace BaseClasses.Business
End Namespace
Namespace BaseClasses.Resources
End Namespace
