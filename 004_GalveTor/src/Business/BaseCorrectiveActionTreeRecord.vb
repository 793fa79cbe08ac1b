Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data

Imports System
Imports System.Data
Imports System.Data.SqlTypes

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="CorrectiveActionTreeRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="CorrectiveActionTreeTable"></see> class.
''' </remarks>
''' <seealso cref="CorrectiveActionTreeTable"></seealso>
''' <seealso cref="CorrectiveActionTreeRecord"></seealso>

Public Class BaseCorrectiveActionTreeRecord
	Inherits PrimaryKeyRecord

#Region " Shared Utility members "

    ''' <summary>
    ''' A shared utility object.
    ''' </summary>
    ''' <remarks>This object can be sub-classed to expose additional database functionality.  This is described in more detail in the Business Logic Tier Overview.</remarks>
	Public Shared ReadOnly TableUtils As CorrectiveActionTreeTable = CorrectiveActionTreeTable.Instance

#End Region

#Region " Constructors "

	''' <summary>
	''' Creates a new <see cref="BaseCorrectiveActionTreeRecord"/> instance.
	''' </summary>
	''' <remarks>This functionality is not intended for public use.  To create a new row, use the AddNew method on the associated Table Control.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.AddNew()"></seealso>
	Protected Sub New()
			' Every record built here binds to the shared TableUtils instance. That is the same
			' object whose column members the accessors below read, so a record and its column
			' lookups always refer to one table definition.
			MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Creates a new <see cref="BaseCorrectiveActionTreeRecord"/> instance.
	''' </summary>
	''' <param name="record">The record from the Query instance.</param>
	''' <remarks>This functionality is not intended for public use.  To get a strongly-typed record, use the array indexer in the DataList or get the Current item from the RecordManager.</remarks>
	''' <seealso cref="BaseRecord.Current"></seealso>
	''' <seealso cref="BaseTable.Item(System.Int32)"></seealso>
	''' <seealso cref="BaseRecord.Current"></seealso>
	''' <seealso cref="BaseTable.Item(System.Int32)"></seealso>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
			' The table handed to the base is always TableUtils, never one taken from the given
			' record. The new record is therefore bound to the corrective action tree table
			' whatever record it was built from.
			MyBase.New(record, TableUtils)
	End Sub




#End Region

#Region " Convenience methods to get/set values of fields "

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's ID0 field.</returns>
	''' <seealso cref="GetID0FieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.ID0"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetID0Value() As ColumnValue
		' No conversion is applied, so the caller gets the ColumnValue exactly as the base returns
		' it. Use this rather than GetID0FieldValue when the raw value matters more than an
		' Integer.
		Return MyBase.GetValue(TableUtils.ID0Column)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's ID0 field.</returns>
	''' <seealso cref="GetID0Value"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.ID0"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetID0FieldValue() As Integer
		' ID0 has getters only. Neither the methods in this class nor the ID0 property offer any
		' way to set it.
		Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's PARENT_ID field.</returns>
	''' <seealso cref="GetPARENT_IDFieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetPARENT_IDValue() As ColumnValue
		' Returns the raw ColumnValue of PARENT_ID, unconverted. The typed overload below reads
		' the same column.
		Return MyBase.GetValue(TableUtils.PARENT_IDColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's PARENT_ID field.</returns>
	''' <seealso cref="GetPARENT_IDValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetPARENT_IDFieldValue() As Integer
		' The return type is Integer, so anything the setters below stored is read back through
		' ToInt32 and has to fit that type.
		Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetPARENT_IDFieldValue(ByVal val As ColumnValue)
		' The ColumnValue is stored as given, with no conversion. It is up to the caller to pass
		' something the PARENT_ID column can hold.
		MyBase.SetValue(val, TableUtils.PARENT_IDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetPARENT_IDFieldValue(ByVal val As String)
		' Text for PARENT_ID goes through SetString instead of being wrapped directly in a
		' ColumnValue, unlike the String setters of Category, Owner and Note. Text here therefore
		' takes a different path in the base than text written to those columns.
		MyBase.SetString(val, TableUtils.PARENT_IDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetPARENT_IDFieldValue(ByVal val As Double)
		' Only an Integer read-back exists, so a Double such as 2.5 cannot come back unchanged
		' from GetPARENT_IDFieldValue or the PARENT_ID property.
		MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetPARENT_IDFieldValue(ByVal val As Decimal)
		' The same read-back limit as the Double overload applies. A Decimal with a fraction, such
		' as 7.25, has no exact Integer form.
		MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetPARENT_IDFieldValue(ByVal val As Long)
		' A Long is accepted although every getter returns Integer. A value such as 3000000000
		' lies beyond 2147483647, the largest Integer, and cannot be read back as written.
		MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Category field.</returns>
	''' <seealso cref="GetCategoryFieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Category"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetCategoryValue() As ColumnValue
		' Returns the raw ColumnValue of Category, left unconverted.
		Return MyBase.GetValue(TableUtils.CategoryColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Category field.</returns>
	''' <seealso cref="GetCategoryValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Category"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetCategoryFieldValue() As String
		Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Category"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetCategoryFieldValue(ByVal val As ColumnValue)
		' Stored as given; no conversion is made before it reaches the Category column.
		MyBase.SetValue(val, TableUtils.CategoryColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Category"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetCategoryFieldValue(ByVal val As String)
		' The string is wrapped straight into a ColumnValue rather than passed to SetString, as
		' the PARENT_ID and Created String overloads do.
		MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Owner field.</returns>
	''' <seealso cref="GetOwnerFieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Owner"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetOwnerValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.OwnerColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Owner field.</returns>
	''' <seealso cref="GetOwnerValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Owner"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetOwnerFieldValue() As String
		Return MyBase.GetValue(TableUtils.OwnerColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Owner"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetOwnerFieldValue(ByVal val As ColumnValue)
		' Stored as given; no conversion is made before it reaches the Owner column.
		MyBase.SetValue(val, TableUtils.OwnerColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Owner"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetOwnerFieldValue(ByVal val As String)
		' This uses the same direct wrapping as SetCategoryFieldValue(String). Only PARENT_ID and
		' Created route text through SetString.
		MyBase.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Created field.</returns>
	''' <seealso cref="GetCreatedFieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetCreatedValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CreatedColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Created field.</returns>
	''' <seealso cref="GetCreatedValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetCreatedFieldValue() As DateTime
		' Created is read through ToDateTime, so whatever was stored in it has to convert to a
		' DateTime.
		Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetCreatedFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CreatedColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetCreatedFieldValue(ByVal val As String)
		' Text for Created goes through SetString, the same path as the PARENT_ID String overload.
		' The DateTime overload below wraps its value directly instead.
		MyBase.SetString(val, TableUtils.CreatedColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetCreatedFieldValue(ByVal val As DateTime)
		' A DateTime is wrapped as it is, so SetString plays no part for this overload.
		MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Note field.</returns>
	''' <seealso cref="GetNoteFieldValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Note"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetNoteValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.NoteColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <returns>The value of the record's Note field.</returns>
	''' <seealso cref="GetNoteValue"></seealso>
	''' <seealso cref="CorrectiveActionTreeTable.Note"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Function GetNoteFieldValue() As String
		Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Note"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetNoteFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.NoteColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This method is used to populate the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Note"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Sub SetNoteFieldValue(ByVal val As String)
		' Note, like Category and Owner, has only ColumnValue and String setters; no other
		' overloads exist for it.
		MyBase.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
	End Sub


#End Region

#Region " Convenience methods to get field names "

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.ID0"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public ReadOnly Property ID0() As Integer
		Get
			' ReadOnly because ID0 is the one field here with no setter of any kind.
			Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.PARENT_ID"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Property PARENT_ID() As Integer
		Get
			Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			' The property setter takes only Integer. Double, Decimal and Long values need the
			' SetPARENT_IDFieldValue overloads and are still subject to the same Integer
			' read-back.
			MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Category"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Property Category() As String
		Get
			Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
		End Get
		Set(ByVal val As String)
			' Same effect as SetCategoryFieldValue(String).
			MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Owner"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Property Owner() As String
		Get
			Return MyBase.GetValue(TableUtils.OwnerColumn).ToString()
		End Get
		Set(ByVal val As String)
			' Same effect as SetOwnerFieldValue(String).
			MyBase.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Created"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Property Created() As DateTime
		Get
			Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
		End Get
		Set(ByVal val As DateTime)
			' Same effect as SetCreatedFieldValue(DateTime). Text for this column has to go
			' through SetCreatedFieldValue(String) instead.
			MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>This property is used to get the value from the record's associated field.  It can also be accessed through the table's associated field.</remarks>
	''' <seealso cref="CorrectiveActionTreeTable.Note"></seealso>
	''' <seealso cref="BaseTable.Columns"></seealso>
	Public Property Note() As String
		Get
			Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
		End Get
		Set(ByVal val As String)
			' Same effect as SetNoteFieldValue(String).
			MyBase.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
		End Set
	End Property

#End Region

#Region " Buddy Classes for Cross Referenced Data "

#End Region

End Class

End Namespace
