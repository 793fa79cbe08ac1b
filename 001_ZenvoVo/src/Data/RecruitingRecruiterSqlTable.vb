Namespace Data

    '''<summary>
    '''Adapter for dynamic SQL queries for the <b>Recruiting_Recruiter</b> table.
    '''</summary>
    Public Class RecruitingRecruiterSqlTable
        Inherits BaseRecruitingRecruiterSqlTable

        '''<summary>
        '''Public constructor.
        '''</summary>
        Public Sub New()
            ' Constructors are not inherited, so this class cannot be built with a connection
            ' name.
            Call MyBase.New()
        End Sub
    End Class
End Namespace
