Option Strict On
Option Explicit On

Imports System
Imports System.Data.Common
Imports BaseClasses.Data

Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business
Imports GalveTor.Data


Namespace Data
 
''' <summary>
''' The Adapter Class for the ProductPicture table.  Provides access to the physical data source.
''' </summary>
''' <seealso cref="BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter"></seealso>

Public Class ProductPictureSqlTable
	Inherits BaseProductPictureSqlTable


End Class
End Namespace
