Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="IssueActionRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use methods on the <see cref="IssueActionTable"></see> class.
''' </remarks>
''' <seealso cref="IssueActionTable"></seealso>
''' <seealso cref="IssueActionRecord"></seealso>

Public Class BaseIssueActionRecord
		Inherits PrimaryKeyRecord
	
	''' <summary>
	''' As with the project record, the shared TableUtils is already set when this runs. It binds
	''' the new record to the issue action table's columns.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub
	
	''' <summary>
	''' Only the PrimaryKeyRecord type is required of the argument. The new record is bound to the
	''' issue action table either way.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
    End Sub
	
	
	''' <summary>
	''' One table object is shared by all issue action records and taken once from
	''' IssueActionTable.Instance.
	''' </summary>
	Public Shared ReadOnly TableUtils As IssueActionTable = IssueActionTable.Instance
	
	
	
  #Region "Convenience methods to get/set values of fields"
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetIssueIDValue() As ColumnValue
		Return Me.GetValue(TableUtils.IssueIDColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetIssueIDFieldValue() As System.Int32
		' How an empty or out-of-range stored value behaves is decided by ToInt32.
		Return Me.GetValue(TableUtils.IssueIDColumn).ToInt32()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetIssueIDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.IssueIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetIssueIDFieldValue(ByVal val As String)
		' Text goes through SetString, so the base record decides how it becomes the column's
		' number.
		Me.SetString(val, TableUtils.IssueIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetIssueIDFieldValue(ByVal val As Double)
		' The Double, Decimal and Int64 overloads wrap the number as given. These methods do no
		' range check against the Int32 that the getter and property return.
		Me.SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetIssueIDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetIssueIDFieldValue(ByVal val As Int64)
		' An Int32 argument widens to Int64, Decimal and Double, and Int64 is the narrowest of the
		' three. So SetIssueIDFieldValue(5) binds here, not to the Double or Decimal overload.
		Me.SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetActionDateValue() As ColumnValue
		Return Me.GetValue(TableUtils.ActionDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetActionDateFieldValue() As System.DateTime
		' Returns a DateTime value type, never Nothing. An empty column's result comes from
		' ToDateTime.
		Return Me.GetValue(TableUtils.ActionDateColumn).ToDateTime()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetActionDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ActionDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetActionDateFieldValue(ByVal val As String)
		' Like the project dates, text is handed to SetString rather than wrapped directly.
		Me.SetString(val, TableUtils.ActionDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetActionDateFieldValue(ByVal val As System.DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.ActionDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetActionDescriptionValue() As ColumnValue
		Return Me.GetValue(TableUtils.ActionDescriptionColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetActionDescriptionFieldValue() As String
		Return Me.GetValue(TableUtils.ActionDescriptionColumn).ToString()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetActionDescriptionFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ActionDescriptionColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetActionDescriptionFieldValue(ByVal val As System.String)
		Me.SetValue(New ColumnValue(val), TableUtils.ActionDescriptionColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment1Value() As ColumnValue
		Return Me.GetValue(TableUtils.Attachment1Column)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment1FieldValue() As System.Byte()
		' What an empty attachment yields is decided by ToBinary.
		Return Me.GetValue(TableUtils.Attachment1Column).ToBinary()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetAttachment1FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Attachment1Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment1FieldValue(ByVal val As String)
		' The String overload goes through SetString, so the base record decides how text becomes
		' the binary column's value. The bytes are not built here.
		Me.SetString(val, TableUtils.Attachment1Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment1FieldValue(ByVal val As System.Byte())
		' The array is passed to ColumnValue as it is, with no size limit applied in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.Attachment1Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment2Value() As ColumnValue
		' The second and third attachments repeat the first one's members exactly. All three must
		' stay pointed at their own column.
		Return Me.GetValue(TableUtils.Attachment2Column)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment2FieldValue() As System.Byte()
		Return Me.GetValue(TableUtils.Attachment2Column).ToBinary()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetAttachment2FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Attachment2Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment2FieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.Attachment2Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment2FieldValue(ByVal val As System.Byte())
		Me.SetValue(New ColumnValue(val), TableUtils.Attachment2Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment3Value() As ColumnValue
		Return Me.GetValue(TableUtils.Attachment3Column)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	Public Function GetAttachment3FieldValue() As System.Byte()
		Return Me.GetValue(TableUtils.Attachment3Column).ToBinary()
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
    Public Sub SetAttachment3FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Attachment3Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment3FieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.Attachment3Column)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	Public Sub SetAttachment3FieldValue(ByVal val As System.Byte())
		Me.SetValue(New ColumnValue(val), TableUtils.Attachment3Column)
	End Sub
	
  #End Region

  #Region "Convenience methods to get field names"
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property IssueID() As System.Int32
		Get
			' The property exposes only Int32. The String, Double, Decimal and Int64 forms exist
			' only as SetIssueIDFieldValue overloads.
			Return Me.GetValue(TableUtils.IssueIDColumn).ToInt32()
		End Get
		Set(ByVal val As System.Int32)
			' An Int32 goes straight into the ColumnValue here. The same number passed to
			' SetIssueIDFieldValue binds to the Int64 overload instead, and both write the same
			' column.
			Me.SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ActionDate() As System.DateTime
		Get
			Return Me.GetValue(TableUtils.ActionDateColumn).ToDateTime()
		End Get
		Set(ByVal val As System.DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.ActionDateColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property ActionDescription() As System.String
		Get
			Return Me.GetValue(TableUtils.ActionDescriptionColumn).ToString()
		End Get
		Set(ByVal val As System.String)
			Me.SetValue(New ColumnValue(val), TableUtils.ActionDescriptionColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property Attachment1() As System.Byte()
		Get
			' Reads through the same ToBinary call as GetAttachment1FieldValue, so the property
			' and the method return the same kind of result for the same column.
			Return Me.GetValue(TableUtils.Attachment1Column).ToBinary()
		End Get
		Set(ByVal val As System.Byte())
			Me.SetValue(New ColumnValue(val), TableUtils.Attachment1Column)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property Attachment2() As System.Byte()
		Get
			Return Me.GetValue(TableUtils.Attachment2Column).ToBinary()
		End Get
		Set(ByVal val As System.Byte())
			Me.SetValue(New ColumnValue(val), TableUtils.Attachment2Column)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated field.
	''' </summary>
	Public Property Attachment3() As System.Byte()
		Get
			Return Me.GetValue(TableUtils.Attachment3Column).ToBinary()
		End Get
		Set(ByVal val As System.Byte())
			Me.SetValue(New ColumnValue(val), TableUtils.Attachment3Column)
		End Set
	End Property
	
  #End Region

	
End Class
End Namespace
