#Region "Imports statements"

Option Strict On

Imports System
Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Business
#End Region

Namespace Business

#Region "WarehouseReceiptsRecord Class"

''' <summary>
''' The WarehouseReceiptsRecord object maps to a single row in a table or view in the database. The primary purpose 
''' of this class is to hold and manage the data in the database.
''' </summary>
<Serializable()> _
Public Class WarehouseReceiptsRecord
	Inherits BaseWarehouseReceiptsRecord


#Region "Public Properties and Methods"

#End Region

#Region "Private Methods"

#End Region

End Class

#End Region
    
End Namespace
