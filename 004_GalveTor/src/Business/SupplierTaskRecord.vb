Option Strict On
Option Explicit On
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The SupplierTaskRecord class is used to represent the task record for the Supplier.
	''' </summary>
	<Serializable()> _
    Public Class SupplierTaskRecord
        Inherits BaseSupplierTaskRecord

        ''' <summary>
        ''' Creates a new SupplierTaskRecord record instance.
        ''' </summary>
        ''' <remarks>
        ''' <B>Warning:</B> This constructor assigns no values to the SupplierTaskRecord record. 
        ''' You probably want to call the SupplierTaskTable.CreateNewRecord method instead.
        ''' </remarks>
        Public Sub New()
            ' The base constructor binds the record to the shared SupplierTaskTable instance. No
            ' field values are set here.
            MyBase.New()
        End Sub

    End Class

End Namespace
