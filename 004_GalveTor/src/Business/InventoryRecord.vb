' A serializable record class whose members all come from BaseInventoryRecord.
Imports System
Imports System.Configuration.ConfigurationManager
Imports System.Web

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

<Serializable()> _
Public Class InventoryRecord
	Inherits BaseInventoryRecord


End Class
End Namespace
