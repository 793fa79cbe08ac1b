 Imports Microsoft.VisualBasic
Imports System
Imports System.Configuration.ConfigurationManager

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business

Namespace Data
	
''' <summary>
''' The SQL-specific Data Access methods for the <see cref="InventorySqlTable"></see> class.
''' </summary>
''' <seealso cref="InventorySqlTable"></seealso>

Public Class InventorySqlTable
    Inherits BaseInventorySqlTable


		
End Class
End Namespace
