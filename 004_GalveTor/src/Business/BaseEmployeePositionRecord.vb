' Gives typed access to one row of the employee-position table, with the values themselves held by
' the PrimaryKeyRecord base class. Every accessor passes a column descriptor taken from the shared
' TableUtils instance to the base class's GetValue, SetValue or SetString. Each column has three
' kinds of accessor: a getter for the raw ColumnValue, a getter converted to the column's .NET
' type, and several setter overloads. The properties near the end repeat the same read and write
' paths. Both constructors are protected, so only derived classes can create instances.
Namespace Business
	Public Class BaseEmployeePositionRecord
		Inherits BaseClasses.Data.PrimaryKeyRecord
	
	
	#Region "Constructors"
	
		''' <summary>
		''' Builds an empty record and passes TableUtils so the base knows which table's columns it
		''' holds.
		''' </summary>
		Protected Sub New()
			MyBase.New(TableUtils)
		End Sub

		''' <summary>
		''' Wraps an existing PrimaryKeyRecord so that the accessors below read and write that
		''' record's values through this table's columns.
		''' </summary>
		Protected Sub New(ByVal [record] As BaseClasses.Data.PrimaryKeyRecord)
			MyBase.New([record], TableUtils)
		End Sub
	
	#End Region
	
	
		#Region "Fields_AutoGen"
	
		#Region "EmployeeNo"
		''' <summary>
		''' Returns the stored value unconverted, so callers can inspect it before any ToString,
		''' ToInt32 or ToDateTime conversion is applied.
		''' </summary>
		Public Function GetEmployeeNoValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.EmployeeNoColumn)
	
		End Function
	
		''' <summary>
		''' EmployeeNo is handled as text: this getter calls ToString on the stored value, and the
		''' string setter below wraps its input in a ColumnValue directly.
		''' </summary>
		Public Function GetEmployeeNoFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.EmployeeNoColumn).ToString()
	
		End Function
	
		Public Sub SetEmployeeNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.EmployeeNoColumn)
	
		End Sub
	
	
		Public Sub SetEmployeeNoFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmployeeNoColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "PositionID"
		Public Function GetPositionIDValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.PositionIDColumn)
	
		End Function
	
		Public Function GetPositionIDFieldValue() As Integer
	
	
			Return MyBase.GetValue(TableUtils.PositionIDColumn).ToInt32()
	
		End Function
	
		Public Sub SetPositionIDFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.PositionIDColumn)
	
		End Sub
	
	
		''' <summary>
		''' Unlike the text columns, string input for this integer column goes through SetString, so
		''' converting the text is left to the base record instead of storing it as a ColumnValue
		''' built from the string.
		''' </summary>
		Public Sub SetPositionIDFieldValue(ByVal val As String)
	
			MyBase.SetString(val, TableUtils.PositionIDColumn)
	
		End Sub
	
	
		''' <summary>
		''' The Double, Decimal and Long overloads each wrap the number in a ColumnValue as given;
		''' the getter reads it back through ToInt32.
		''' </summary>
		Public Sub SetPositionIDFieldValue(ByVal val As Double)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PositionIDColumn)
	
		End Sub
	
	
		Public Sub SetPositionIDFieldValue(ByVal val As Decimal)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PositionIDColumn)
	
		End Sub
	
	
		Public Sub SetPositionIDFieldValue(ByVal val As Long)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PositionIDColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "StartDate"
		Public Function GetStartDateValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.StartDateColumn)
	
		End Function
	
		''' <summary>
		''' StartDate and EndDate follow one pattern: a ToDateTime getter, a DateTime setter that
		''' wraps the value, and a string setter routed through SetString.
		''' </summary>
		Public Function GetStartDateFieldValue() As DateTime
	
	
			Return MyBase.GetValue(TableUtils.StartDateColumn).ToDateTime()
	
		End Function
	
		Public Sub SetStartDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.StartDateColumn)
	
		End Sub
	
	
		Public Sub SetStartDateFieldValue(ByVal val As String)
	
			MyBase.SetString(val, TableUtils.StartDateColumn)
	
		End Sub
	
	
		Public Sub SetStartDateFieldValue(ByVal val As DateTime)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StartDateColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "EndDate"
		Public Function GetEndDateValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.EndDateColumn)
	
		End Function
	
		Public Function GetEndDateFieldValue() As DateTime
	
	
			Return MyBase.GetValue(TableUtils.EndDateColumn).ToDateTime()
	
		End Function
	
		Public Sub SetEndDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.EndDateColumn)
	
		End Sub
	
	
		Public Sub SetEndDateFieldValue(ByVal val As String)
	
			MyBase.SetString(val, TableUtils.EndDateColumn)
	
		End Sub
	
	
		Public Sub SetEndDateFieldValue(ByVal val As DateTime)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EndDateColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "Note"
		Public Function GetNoteValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.NoteColumn)
	
		End Function
	
		''' <summary>
		''' Note is treated as text in the same way as EmployeeNo, with no SetString path.
		''' </summary>
		Public Function GetNoteFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
	
		End Function
	
		Public Sub SetNoteFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.NoteColumn)
	
		End Sub
	
	
		Public Sub SetNoteFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NoteColumn)
	
		End Sub
	
	
		#End Region
	
		#End Region
	


		#Region "Convenience methods to get/set values of fields"
	
	
		''' <summary>
		''' These properties perform the same reads and writes as the Get and Set field methods,
		''' each building a ColumnValue from the typed value before storing it.
		''' </summary>
		Public Property EmployeeNo() As String
			Get
				Return MyBase.GetValue(TableUtils.EmployeeNoColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.EmployeeNoColumn)
			End Set
		End Property
	
		Public Property PositionID() As Integer
			Get
				Return MyBase.GetValue(TableUtils.PositionIDColumn).ToInt32()
			End Get
			Set(ByVal Value As Integer)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.PositionIDColumn)
			End Set
		End Property
	
		Public Property StartDate() As DateTime
			Get
				Return MyBase.GetValue(TableUtils.StartDateColumn).ToDateTime()
			End Get
			Set(ByVal Value As DateTime)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.StartDateColumn)
			End Set
		End Property
	
		Public Property EndDate() As DateTime
			Get
				Return MyBase.GetValue(TableUtils.EndDateColumn).ToDateTime()
			End Get
			Set(ByVal Value As DateTime)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.EndDateColumn)
			End Set
		End Property
	
		Public Property Note() As String
			Get
				Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.NoteColumn)
			End Set
		End Property
	
		#End Region

	
	
	
		#Region "Shared Declarations"
	
		''' <summary>
		''' A single shared table descriptor supplies the column objects used by every accessor and
		''' is passed to the base in both constructors, so all instances refer to one table
		''' definition.
		''' </summary>
		Public Shared ReadOnly TableUtils As EmployeePositionTable = EmployeePositionTable.Instance
	
		#End Region
	
	
	End Class
End Namespace
