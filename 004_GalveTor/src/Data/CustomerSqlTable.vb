Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

''' <summary>
''' The 'concrete' implementation of an adapter class used to maintain the <see cref="Customer" /> object.
''' </summary>
''' <seealso cref="BaseCustomerSqlTable"></seealso>

Public Class CustomerSqlTable
        Inherits BaseCustomerSqlTable

#Region "Constructors"

    ''' <summary>
    ''' This is the only constructor on this class. Base constructors are not inherited, so no
    ''' connection name can be supplied through it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        
    End Sub
       
#End Region
    
End Class
End Namespace
