Option Strict On
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business


Namespace Data

    ''' <summary>
    ''' The SqlProvider for the <see cref="DocumentTable"></see> class.
    ''' </summary>
	Public Class DocumentSqlTable
		Inherits BaseDocumentSqlTable

		#Region "Constructors..."
	
		''' <summary>
		''' This is the only constructor available.  
		''' </summary>
		Public Sub New()
			' Only a parameterless constructor is offered, so no connection name can be passed
			' through this class.
			MyBase.New()
		End Sub
		
		#End Region
	
	End Class

End Namespace
