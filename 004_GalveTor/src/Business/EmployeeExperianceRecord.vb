' Instantiable record class whose column accessors all come from BaseEmployeeExperianceRecord.
Namespace Business

    <Serializable()> _
    Public Class EmployeeExperianceRecord
        Inherits BaseEmployeeExperianceRecord

        ''' <summary>
        ''' Public constructor that exposes the base's protected one, which binds the record to the
        ''' shared TableUtils table.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

End Namespace
