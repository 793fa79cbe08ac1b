Namespace Data

    '''<summary>
    '''The baseclass provide the base implementation of the RecruitingRecruiterSqlTable class.
    '''<i>WARNING: *** This class is not intended for direct use in application code.  ***
    '''The users of this class should only use subclass RecruitingRecruiterSqlTable instead. *** </i>
    '''</summary>
    Public Class BaseRecruitingRecruiterSqlTable
        Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

        '''<summary>
        '''Public constructor.
        '''</summary>
        Public Sub New()
            ' No connection name is passed, so DynamicSQLServerAdapter alone decides which
            ' connection this adapter uses.
            Call MyBase.New()
        End Sub

        '''<summary>
        '''Public constructor; that takes the connection name
        '''</summary>
        Public Sub New(ByVal connectionName As String)
            ' The name is handed to DynamicSQLServerAdapter unchanged; this overload is the only
            ' way to pick the connection.
            Call MyBase.New(connectionName)
        End Sub
    End Class

End Namespace
