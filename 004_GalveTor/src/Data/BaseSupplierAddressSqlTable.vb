Imports System 
Imports System.Data.SqlClient

Imports BaseClasses 
Imports BaseClasses.Data 
Imports BaseClasses.Data.SqlProvider 
Imports GalveTor.Business 


Namespace Data
	
''' <summary>
''' The Sql provider implementation of the data adapter for the SupplierAddress table
''' </summary>
''' <remarks>
''' Do not create an instance of this class.  It is managed by an underlying factory class.  Simply get an instance of the provider with the following code:
''' <br><br>SupplierAddressSqlTable.Instance</br></br>
''' </remarks>
Public Class BaseSupplierAddressSqlTable
    Inherits DynamicSQLServerAdapter

#Region "Constructors"
	
    Public Sub New()
		MyBase.New()
	End Sub
	
    ''' <summary>
    ''' Lets a caller bind the adapter to a named connection when it is built, instead of setting
    ''' ConnectionName afterwards.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
		MyBase.New(connectionName)
	End Sub
	
#End Region
	
End Class 
End Namespace
