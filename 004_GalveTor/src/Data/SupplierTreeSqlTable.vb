Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

    ''' <summary>
    ''' The SupplierTreeSqlTable type class provides the base data access implementation
    ''' for the "SupplierTree" table and its columns. The
    ''' SupplierTreeSqlTable type provides the base data access implmentation
    ''' for retrieving, inserting, deleting, and updating
    ''' data stored in the "SupplierTree" database table.
    ''' </summary>
    ''' <remarks>
    ''' This class also defines the column and relationship accessor classes 
    ''' which provide a way to select a particular DBColumn in order 
    ''' to add or retrieve a SearchCriteria or Join or Relationship.
    ''' Most of methods support chained-method invocation 
    ''' semantics and thus they return the instance of this
    ''' object. This makes it possible to group related methods
    ''' when building the object.
    ''' 
    ''' The table access classes operate on the supplier tree model objects,
    ''' typically to find them and then read and save their data.
    ''' Table access classes are meant to be implemented as a set of static
    ''' methods, making them easy to call and not requiring the creation of
    ''' an instance.
    ''' 
    ''' </remarks>
    ''' <seealso cref="SupplierTree"></seealso>
    Public Class SupplierTreeSqlTable
        Inherits BaseSupplierTreeSqlTable
    End Class
End Namespace
