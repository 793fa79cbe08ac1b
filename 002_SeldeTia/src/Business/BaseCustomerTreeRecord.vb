#Region " Imports "

Imports System

Imports BaseClasses
Imports BaseClasses.Data

Imports SeldeTia.Business

#End Region

	
Namespace Business
	
#Region " BaseCustomerTreeRecord "
	
''' <summary>
''' The generated superclass for the <see cref="CustomerTreeRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="CustomerTreeTable"></see> class.
''' </remarks>
''' <seealso cref="CustomerTreeTable"></seealso>
Public class BaseCustomerTreeRecord

	Inherits PrimaryKeyRecord

#Region " Constructors "

	Protected Sub New() 
		' TableUtils is a Shared field, so it is initialized before the first instance is built
		' and is already set when it is passed to the base constructor.
		MyBase.New(TableUtils)
	End Sub

	Protected Sub New(ByVal record As PrimaryKeyRecord) 
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region " Shared Convenience Methods for Columns "

	#Region " ID0 "

	Public Function GetID0Value() As ColumnValue
		Return Me.GetValue(TableUtils.ID0Column)
	End Function

	Public Function GetID0FieldValue() As Integer
		' Integer cannot hold Nothing, so a missing value cannot show up here; use GetID0Value
		' when a null key must be detected.
		Return Me.GetValue(TableUtils.ID0Column).ToInt32()
	End Function
	#End Region

	#Region " PARENT_ID "

	Public Function GetPARENT_IDValue() As ColumnValue
		Return Me.GetValue(TableUtils.PARENT_IDColumn)
	End Function

	Public Function GetPARENT_IDFieldValue() As Integer
		Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
	End Function

	Public Sub SetPARENT_IDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.PARENT_IDColumn)
	End Sub

	Public Sub SetPARENT_IDFieldValue(ByVal val As String)
		' The String overload goes through SetString rather than wrapping the text in a
		' ColumnValue, unlike the String setters of the text columns such as Category.
		Me.SetString(val, TableUtils.PARENT_IDColumn)
	End Sub

	Public Sub SetPARENT_IDFieldValue(ByVal val As Double)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
	Public Sub SetPARENT_IDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
	''' <summary>
	''' The Double, Decimal and Long overloads accept values wider than the Integer the getters
	''' return; for example, a Long of 3000000000 is already above Int32.MaxValue, 2147483647.
	''' </summary>
	Public Sub SetPARENT_IDFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
	#End Region

	#Region " Category "

	Public Function GetCategoryValue() As ColumnValue
		Return Me.GetValue(TableUtils.CategoryColumn)
	End Function

	Public Function GetCategoryFieldValue() As String
		Return Me.GetValue(TableUtils.CategoryColumn).ToString()
	End Function

	Public Sub SetCategoryFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CategoryColumn)
	End Sub

	Public Sub SetCategoryFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
	End Sub
	#End Region

	#Region " Owner "

	Public Function GetOwnerValue() As ColumnValue
		Return Me.GetValue(TableUtils.OwnerColumn)
	End Function

	Public Function GetOwnerFieldValue() As String
		Return Me.GetValue(TableUtils.OwnerColumn).ToString()
	End Function

	Public Sub SetOwnerFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.OwnerColumn)
	End Sub

	Public Sub SetOwnerFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
	End Sub
	#End Region

	#Region " Created "

	Public Function GetCreatedValue() As ColumnValue
		Return Me.GetValue(TableUtils.CreatedColumn)
	End Function

	Public Function GetCreatedFieldValue() As System.DateTime
		' DateTime is a value type and cannot hold Nothing; call GetCreatedValue when an empty
		' Created value must be told apart from a real date.
		Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
	End Function

	Public Sub SetCreatedFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CreatedColumn)
	End Sub

	Public Sub SetCreatedFieldValue(ByVal val As String)
		' The String overload is handed to SetString and is not wrapped the way the DateTime
		' overload below is.
		Me.SetString(val, TableUtils.CreatedColumn)
	End Sub

	Public Sub SetCreatedFieldValue(ByVal val As System.DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
	End Sub
	#End Region

	#Region " Note "

	Public Function GetNoteValue() As ColumnValue
		Return Me.GetValue(TableUtils.NoteColumn)
	End Function

	Public Function GetNoteFieldValue() As String
		Return Me.GetValue(TableUtils.NoteColumn).ToString()
	End Function

	Public Sub SetNoteFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.NoteColumn)
	End Sub

	Public Sub SetNoteFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
	End Sub
	#End Region

#End Region

#Region " Convenience methods to get/set values of fields " 
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.ID0"></see> field. 
	''' </summary>
    ''' <value>This field is the primary key for this record.</value>
	Public ReadOnly Property ID0() As Integer 
		Get
			' There is no setter and no SetID0FieldValue, so this class never assigns the primary
			' key.
			Return Me.GetValue(TableUtils.ID0Column).ToInt32()

		End Get
	End Property

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.PARENT_ID"></see> field. 
	''' </summary>
	Public Property PARENT_ID() As Integer 
		Get
			Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			' This does the same as SetPARENT_IDFieldValue with a ColumnValue built from an
			' Integer.
			Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.Category"></see> field. 
	''' </summary>
	Public Property Category() As String 
		Get
			Return Me.GetValue(TableUtils.CategoryColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.Owner"></see> field. 
	''' </summary>
	Public Property Owner() As String 
		Get
			Return Me.GetValue(TableUtils.OwnerColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.Created"></see> field. 
	''' </summary>
	Public Property Created() As System.DateTime 
		Get
			Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
		End Get
		Set(ByVal val As System.DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the record's
	''' underlying <see cref="CustomerTreeRecord.Note"></see> field. 
	''' </summary>
	Public Property Note() As String 
		Get
			Return Me.GetValue(TableUtils.NoteColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
		End Set
	End Property


#End Region  
	
#Region " Shared accessor for the TableUtils member "
	
	''' <summary>
	''' Holds the <see cref="CustomerTreeTable"></see> instance used to access column definitions and table utility
    ''' functions for this table.
	''' </summary>
	Public Shared ReadOnly TableUtils As CustomerTreeTable = CustomerTreeTable.Instance

#End Region  
	
End Class
#End Region
	
End Namespace
