Option Strict On
Option Explicit On

Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace Business
#Region "EmployeeRecord "

''' <summary>
''' The EmployeeRecord type.
''' </summary>
<Serializable()> _
Public Class EmployeeRecord
	Inherits BaseEmployeeRecord
	
#Region "Convenience methods to get/set the values of fields"

#End Region

#Region "Convenience methods to get the References and the Arrays"


#End Region

End Class

#End Region

End Namespace
