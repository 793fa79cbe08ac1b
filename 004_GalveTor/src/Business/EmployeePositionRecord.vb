#Region " Imports "

Imports System
Imports System.Web

Imports BaseClasses.Data

Imports GalveTor.Business

#End Region


Namespace Business
	
''' <summary>
''' The EmployeePositionRecord_Base class file provides a place to write custom code for your <see cref="EmployeePositionRecord"></see> objects.
''' </summary>
''' <seealso cref="EmployeePositionRecord"></seealso>

<Serializable()> _
Public Class EmployeePositionRecord
		Inherits BaseEmployeePositionRecord

	
End Class
	
End Namespace
