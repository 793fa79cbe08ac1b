Option Strict On
Imports System.Web.UI.WebControls


Namespace Business

#Region "RecruitingQualificationRecord class"

    ''' <summary>
    ''' The Record class for the <c>RecruitingQualificationTable</c>.  Provides methods
    ''' to access and modify data in individual records.  Records are retrieved 
    ''' by using the <see cref="RecruitingQualificationTable"></see> class.
    ''' </summary>
    ''' <seealso cref="RecruitingQualificationTable"></seealso>

    <Serializable()> _
    Public Class RecruitingQualificationRecord
        Inherits BaseRecruitingQualificationRecord

        ''' <summary>
        ''' Creates a new record.  The recommended method for creating new records is to call the
        ''' NewRecord() method on the Table object.
        ''' </summary>
        ''' <seealso cref="RecruitingQualificationTable.NewRecord"></seealso>
        ''' <seealso cref="BaseClasses.Data.BaseTable.CreateRecord"></seealso>
        Public Sub New()
            ' Public, unlike the protected base constructor, so the record can be created with
            ' New. The table names this class in RecordClassName.
            MyBase.New()
        End Sub

    End Class

#End Region

End Namespace
