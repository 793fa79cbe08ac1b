Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="ProjectRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use methods on the <see cref="ProjectTable"></see> class.
''' </remarks>
''' <seealso cref="ProjectTable"></seealso>
''' <seealso cref="ProjectRecord"></seealso>

Public Class BaseProjectRecord
		Inherits PrimaryKeyRecord
	
	''' <summary>
	''' Passes the shared table object to the base record, so every new record works against the
	''' project table's columns. TableUtils is declared further down, but Visual Basic sets up
	''' shared fields before the first instance is built, so it is never Nothing at this point.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub
	
	''' <summary>
	''' The argument is typed only as PrimaryKeyRecord, so nothing here checks that it belongs to
	''' the project table; the new record is still bound to this table through TableUtils.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
    End Sub
	
	
	''' <summary>
	''' One table object is shared by every project record. Being Shared and ReadOnly, it is taken
	''' once from ProjectTable.Instance and cannot be swapped per record. Every column reference in
	''' this class goes through it.
	''' </summary>
	Public Shared ReadOnly TableUtils As ProjectTable = ProjectTable.Instance
	
	
	
  #Region "Convenience methods to get/set values of fields"
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetDocumentNoValue() As ColumnValue
		' Returns the ColumnValue itself rather than its text; the typed getters and the
		' properties below are all built on this same GetValue call.
		Return Me.GetValue(TableUtils.DocumentNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetDocumentNoFieldValue() As String
		' The result is exactly what ColumnValue.ToString
		' gives. What an empty column reads as is decided by that method, not here.
		Return Me.GetValue(TableUtils.DocumentNoColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetDocumentNoFieldValue(ByVal val As ColumnValue)
		' Stores the given ColumnValue as it is. The String overload below wraps the text first,
		' and both end in the same SetValue call on the same column.
		Me.SetValue(val, TableUtils.DocumentNoColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetDocumentNoFieldValue(ByVal val As System.String)
		' Text is wrapped in a ColumnValue directly, not passed through SetString as the date
		' setters do, so no conversion step is applied to it in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.DocumentNoColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectCodeValue() As ColumnValue
		' Every string column below follows the same pattern as the document number: a ColumnValue
		' getter, a text getter, a ColumnValue setter, a String setter and a property. All of them
		' must name the same column, or the method and property routes would read and write
		' different fields.
		Return Me.GetValue(TableUtils.ProjectCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectCodeFieldValue() As String
		Return Me.GetValue(TableUtils.ProjectCodeColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetProjectCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetProjectCodeFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectTitleValue() As ColumnValue
		Return Me.GetValue(TableUtils.ProjectTitleColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectTitleFieldValue() As String
		Return Me.GetValue(TableUtils.ProjectTitleColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetProjectTitleFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectTitleColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetProjectTitleFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectTitleColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectManagerValue() As ColumnValue
		Return Me.GetValue(TableUtils.ProjectManagerColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectManagerFieldValue() As String
		Return Me.GetValue(TableUtils.ProjectManagerColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetProjectManagerFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectManagerColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetProjectManagerFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectManagerColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectAssistantValue() As ColumnValue
		Return Me.GetValue(TableUtils.ProjectAssistantColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProjectAssistantFieldValue() As String
		Return Me.GetValue(TableUtils.ProjectAssistantColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetProjectAssistantFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectAssistantColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetProjectAssistantFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectAssistantColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetDepartmentNoValue() As ColumnValue
		Return Me.GetValue(TableUtils.DepartmentNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetDepartmentNoFieldValue() As String
		Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DepartmentNoColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetDepartmentNoFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProductCodeValue() As ColumnValue
		Return Me.GetValue(TableUtils.ProductCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetProductCodeFieldValue() As String
		Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProductCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetProductCodeFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetCustomerCodeValue() As ColumnValue
		Return Me.GetValue(TableUtils.CustomerCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetCustomerCodeFieldValue() As String
		Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CustomerCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetCustomerCodeFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetStartDateValue() As ColumnValue
		Return Me.GetValue(TableUtils.StartDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetStartDateFieldValue() As System.DateTime
		' Unlike the string getters, this one converts with ToDateTime. The result is a DateTime
		' value type and can never be Nothing, so what an empty column turns into is decided by
		' ToDateTime.
		Return Me.GetValue(TableUtils.StartDateColumn).ToDateTime()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetStartDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.StartDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetStartDateFieldValue(ByVal val As String)
		' Text goes through SetString, which leaves turning it into a date to the base record. The
		' DateTime overload below skips that step and wraps the value directly.
		Me.SetString(val, TableUtils.StartDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetStartDateFieldValue(ByVal val As System.DateTime)
		' Date and System.DateTime are the same type in Visual Basic, so a Date from calling code
		' binds to this overload, not to the String one.
		Me.SetValue(New ColumnValue(val), TableUtils.StartDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetEndDateValue() As ColumnValue
		' The end date mirrors the start date member for member. Keep both sets alike when
		' changing how dates are read or written.
		Return Me.GetValue(TableUtils.EndDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetEndDateFieldValue() As System.DateTime
		Return Me.GetValue(TableUtils.EndDateColumn).ToDateTime()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetEndDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.EndDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetEndDateFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.EndDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetEndDateFieldValue(ByVal val As System.DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.EndDateColumn)
	End Sub
	
  #End Region

  #Region "Convenience methods to get field names"
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property DocumentNo() As System.String
		Get
			' Reads the same column through the same conversion as GetDocumentNoFieldValue, so the
			' property and the method agree. A change to one conversion should be made in both.
			Return Me.GetValue(TableUtils.DocumentNoColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			' The setter writes exactly as SetDocumentNoFieldValue(String) does: a new
			' ColumnValue, then SetValue.
			Me.SetValue(New ColumnValue(val), TableUtils.DocumentNoColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ProjectCode() As System.String
		Get
			Return Me.GetValue(TableUtils.ProjectCodeColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ProjectCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ProjectTitle() As System.String
		Get
			Return Me.GetValue(TableUtils.ProjectTitleColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ProjectTitleColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ProjectManager() As System.String
		Get
			Return Me.GetValue(TableUtils.ProjectManagerColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ProjectManagerColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ProjectAssistant() As System.String
		Get
			Return Me.GetValue(TableUtils.ProjectAssistantColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ProjectAssistantColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property DepartmentNo() As System.String
		Get
			Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ProductCode() As System.String
		Get
			Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property CustomerCode() As System.String
		Get
			Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property StartDate() As System.DateTime
		Get
			' The value is whatever ToDateTime returns.
			Return Me.GetValue(TableUtils.StartDateColumn).ToDateTime()
		End Get
		Set(ByVal val As System.DateTime)
			' The property setter takes only a DateTime. To set the date from text, use
			' SetStartDateFieldValue(String), which goes through SetString instead.
			Me.SetValue(New ColumnValue(val), TableUtils.StartDateColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property EndDate() As System.DateTime
		Get
			Return Me.GetValue(TableUtils.EndDateColumn).ToDateTime()
		End Get
		Set(ByVal val As System.DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.EndDateColumn)
		End Set
	End Property
	
  #End Region

	
End Class
End Namespace
