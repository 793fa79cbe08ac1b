#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data

#End Region

Namespace Business
	
#Region "CorrectiveActionRecord Class"
	
	''' <summary>
	''' The generated superclass for the <see cref="CorrectiveActionRecord"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="CorrectiveActionTable"></see> class.
	''' </remarks>
	''' <seealso cref="CorrectiveActionTable"></seealso>
	''' <seealso cref="CorrectiveActionRecord"></seealso>

	Public Class BaseCorrectiveActionRecord
		Inherits PrimaryKeyRecord

		''' <summary>
		''' Shadows hides the base class's TableUtils, so the column members used below (CARNoColumn
		''' and the rest) are reached through the typed CorrectiveActionTable. Because it is Shared
		''' and ReadOnly, every record of this class uses the single instance taken from
		''' CorrectiveActionTable.Instance.
		''' </summary>
		Public Shared Shadows ReadOnly TableUtils As CorrectiveActionTable = CorrectiveActionTable.Instance

#Region "Constructors"
		
		''' <summary>
		''' Constructs a new <see cref="BaseCorrectiveActionRecord">BaseCorrectiveActionRecord</see> object.
		''' </summary>
		Protected Sub New()
			' The same TableUtils instance supplies both the table handed to the base constructor
			' and every column object passed to GetValue and SetValue below. Keep them from one
			' source. The cast is needed because the base constructor takes a PrimaryKeyTable, not
			' the typed table.
			MyBase.New(CType(TableUtils, PrimaryKeyTable))
			
		End Sub
		
		''' <summary>
		''' Constructs a new <see cref="BaseCorrectiveActionRecord">BaseCorrectiveActionRecord</see> object.
		''' </summary>
		''' <param name="record">An existing <see cref="PrimaryKeyRecord"/> object to use as a template for this one.</param>
		Protected Sub New(ByVal record As PrimaryKeyRecord)
			' Any PrimaryKeyRecord is accepted as the template, and nothing here checks that it
			' came from the corrective action table. The new record is still bound to TableUtils,
			' whatever table the template belongs to.
			MyBase.New(record, CType(TableUtils, PrimaryKeyTable))
		
		End Sub
		
#End Region
		
#Region "Field Getters and Setters"
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CARNo">CARNo</see> column.</p>
		''' <p>This method is a more performant equivalent to GetCARNoValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetCARNoValue() As ColumnValue
			' The raw ColumnValue is returned without conversion. This is the form to read when
			' the conversion done by the typed getter is not wanted.
			Return MyBase.GetValue(TableUtils.CARNoColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CARNo">CARNo</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetCARNoFieldValue() As String
			' Each FieldValue getter must use the conversion that matches its column: ToString for
			' text, ToInt32 for CategoryID and ID0, ToDateTime for the four dates. A new column
			' needs the matching one.
			Return MyBase.GetValue(TableUtils.CARNoColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CARNo">CARNo</see> column.</p>
		''' <p>This method is a more performant equivalent to SetCARNoValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCARNoFieldValue(ByVal val As ColumnValue)
			' SetValue takes the value first and the column second, whereas GetValue takes only
			' the column. Keep this order when adding a column, because both arguments are objects
			' and a swap is easy to miss.
			MyBase.SetValue(val, TableUtils.CARNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CARNo">CARNo</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCARNoFieldValue(ByVal val As String)
			' The text is wrapped exactly as given. No trimming, length or format check happens
			' here for CARNo.
			MyBase.SetValue(New ColumnValue(val), TableUtils.CARNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' <p>This method is a more performant equivalent to GetCategoryIDValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetCategoryIDValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.CategoryIDColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column as a <see cref="Int32"/>.</p>
		''' </summary>
		Public Function GetCategoryIDFieldValue() As Int32
			' An Int32 cannot hold a database null. Callers that must tell a missing CategoryID
			' apart from a number should read GetCategoryIDValue instead.
			Return MyBase.GetValue(TableUtils.CategoryIDColumn).ToInt32()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' <p>This method is a more performant equivalent to SetCategoryIDValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.CategoryIDColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCategoryIDFieldValue(ByVal val As String)
			' Unlike the plain string columns, the text goes through SetString instead of being
			' wrapped in a new ColumnValue. Turning text such as "12" into the column's type is
			' left to the base class. Keep this distinction when adding text overloads for numeric
			' or date columns.
			MyBase.SetString(val, TableUtils.CategoryIDColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCategoryIDFieldValue(ByVal val As Double)
			' This overload accepts wider types than the Int32 that GetCategoryIDFieldValue and
			' the CategoryID property return. No range or fraction check happens here, so a Double
			' such as 2.5 reaches the base class unchanged. What reading it back yields depends on
			' ToInt32.
			MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
			' Like the Double overload, a Decimal such as 7.9 is wrapped as it is, with no
			' rounding or range check here. It is read back only through ToInt32.
			MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCategoryIDFieldValue(ByVal val As Long)
			' A Long above Int32.MaxValue (2147483647), such as 3000000000, is passed on
			' unchecked. The Int32 getters cannot represent it, so range limits have to be
			' enforced by the caller.
			MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Type">Type</see> column.</p>
		''' <p>This method is a more performant equivalent to GetTypeValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetTypeValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.TypeColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Type">Type</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetTypeFieldValue() As String
			Return MyBase.GetValue(TableUtils.TypeColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Type">Type</see> column.</p>
		''' <p>This method is a more performant equivalent to SetTypeValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetTypeFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.TypeColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Type">Type</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetTypeFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.TypeColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ActionType">ActionType</see> column.</p>
		''' <p>This method is a more performant equivalent to GetActionTypeValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetActionTypeValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ActionTypeColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ActionType">ActionType</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetActionTypeFieldValue() As String
			Return MyBase.GetValue(TableUtils.ActionTypeColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ActionType">ActionType</see> column.</p>
		''' <p>This method is a more performant equivalent to SetActionTypeValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetActionTypeFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ActionTypeColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ActionType">ActionType</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetActionTypeFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ActionTypeColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.SubjectOfCAR">SubjectOfCAR</see> column.</p>
		''' <p>This method is a more performant equivalent to GetSubjectOfCARValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetSubjectOfCARValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.SubjectOfCARColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.SubjectOfCAR">SubjectOfCAR</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetSubjectOfCARFieldValue() As String
			Return MyBase.GetValue(TableUtils.SubjectOfCARColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.SubjectOfCAR">SubjectOfCAR</see> column.</p>
		''' <p>This method is a more performant equivalent to SetSubjectOfCARValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetSubjectOfCARFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.SubjectOfCARColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.SubjectOfCAR">SubjectOfCAR</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetSubjectOfCARFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.SubjectOfCARColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Priority">Priority</see> column.</p>
		''' <p>This method is a more performant equivalent to GetPriorityValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetPriorityValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.PriorityColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Priority">Priority</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetPriorityFieldValue() As String
			Return MyBase.GetValue(TableUtils.PriorityColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Priority">Priority</see> column.</p>
		''' <p>This method is a more performant equivalent to SetPriorityValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetPriorityFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.PriorityColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Priority">Priority</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetPriorityFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.DepartmentNo">DepartmentNo</see> column.</p>
		''' <p>This method is a more performant equivalent to GetDepartmentNoValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetDepartmentNoValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.DepartmentNoColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.DepartmentNo">DepartmentNo</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetDepartmentNoFieldValue() As String
			Return MyBase.GetValue(TableUtils.DepartmentNoColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.DepartmentNo">DepartmentNo</see> column.</p>
		''' <p>This method is a more performant equivalent to SetDepartmentNoValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.DepartmentNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.DepartmentNo">DepartmentNo</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetDepartmentNoFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column.</p>
		''' <p>This method is a more performant equivalent to GetActivatingDateValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetActivatingDateValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ActivatingDateColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column as a <see cref="DateTime"/>.</p>
		''' </summary>
		Public Function GetActivatingDateFieldValue() As DateTime
			' A DateTime is a structure and cannot be Nothing. To detect an unset ActivatingDate,
			' read GetActivatingDateValue rather than this converted form.
			Return MyBase.GetValue(TableUtils.ActivatingDateColumn).ToDateTime()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column.</p>
		''' <p>This method is a more performant equivalent to SetActivatingDateValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetActivatingDateFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ActivatingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetActivatingDateFieldValue(ByVal val As String)
			' As with CategoryID, date text goes through SetString rather than a new ColumnValue.
			' Parsing, and any culture it depends on, is left to the base class.
			MyBase.SetString(val, TableUtils.ActivatingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetActivatingDateFieldValue(ByVal val As DateTime)
			' A DateTime argument always carries a date, so this overload always writes one. Use
			' the ColumnValue overload to write anything else.
			MyBase.SetValue(New ColumnValue(val), TableUtils.ActivatingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column.</p>
		''' <p>This method is a more performant equivalent to GetResponseRequiredDateValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetResponseRequiredDateValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ResponseRequiredDateColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column as a <see cref="DateTime"/>.</p>
		''' </summary>
		Public Function GetResponseRequiredDateFieldValue() As DateTime
			' As with ActivatingDate, an unset ResponseRequiredDate cannot be seen in a DateTime.
			' Read GetResponseRequiredDateValue when that matters.
			Return MyBase.GetValue(TableUtils.ResponseRequiredDateColumn).ToDateTime()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column.</p>
		''' <p>This method is a more performant equivalent to SetResponseRequiredDateValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseRequiredDateFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ResponseRequiredDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseRequiredDateFieldValue(ByVal val As String)
			' Date text goes through SetString, the same path as ActivatingDate, so both dates are
			' parsed by the same base-class rule.
			MyBase.SetString(val, TableUtils.ResponseRequiredDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseRequiredDateFieldValue(ByVal val As DateTime)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ResponseRequiredDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column.</p>
		''' <p>This method is a more performant equivalent to GetResponseDateValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetResponseDateValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ResponseDateColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column as a <see cref="DateTime"/>.</p>
		''' </summary>
		Public Function GetResponseDateFieldValue() As DateTime
			' An unset ResponseDate cannot be seen in a DateTime. Read GetResponseDateValue when
			' that matters.
			Return MyBase.GetValue(TableUtils.ResponseDateColumn).ToDateTime()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column.</p>
		''' <p>This method is a more performant equivalent to SetResponseDateValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseDateFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ResponseDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseDateFieldValue(ByVal val As String)
			' Date text goes through SetString, the same path as the other date columns.
			MyBase.SetString(val, TableUtils.ResponseDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponseDateFieldValue(ByVal val As DateTime)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ResponseDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column.</p>
		''' <p>This method is a more performant equivalent to GetClosingDateValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetClosingDateValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ClosingDateColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column as a <see cref="DateTime"/>.</p>
		''' </summary>
		Public Function GetClosingDateFieldValue() As DateTime
			' An unset ClosingDate cannot be seen in a DateTime. Read GetClosingDateValue when
			' that matters.
			Return MyBase.GetValue(TableUtils.ClosingDateColumn).ToDateTime()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column.</p>
		''' <p>This method is a more performant equivalent to SetClosingDateValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetClosingDateFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ClosingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetClosingDateFieldValue(ByVal val As String)
			' Date text goes through SetString, the same path as the other date columns.
			MyBase.SetString(val, TableUtils.ClosingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetClosingDateFieldValue(ByVal val As DateTime)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ClosingDateColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.PartNo">PartNo</see> column.</p>
		''' <p>This method is a more performant equivalent to GetPartNoValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetPartNoValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.PartNoColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.PartNo">PartNo</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetPartNoFieldValue() As String
			Return MyBase.GetValue(TableUtils.PartNoColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.PartNo">PartNo</see> column.</p>
		''' <p>This method is a more performant equivalent to SetPartNoValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetPartNoFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.PartNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.PartNo">PartNo</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetPartNoFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.PartNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Originator">Originator</see> column.</p>
		''' <p>This method is a more performant equivalent to GetOriginatorValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetOriginatorValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.OriginatorColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Originator">Originator</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetOriginatorFieldValue() As String
			Return MyBase.GetValue(TableUtils.OriginatorColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Originator">Originator</see> column.</p>
		''' <p>This method is a more performant equivalent to SetOriginatorValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetOriginatorFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.OriginatorColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Originator">Originator</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetOriginatorFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.OriginatorColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.OriginatorsCompany">OriginatorsCompany</see> column.</p>
		''' <p>This method is a more performant equivalent to GetOriginatorsCompanyValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetOriginatorsCompanyValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.OriginatorsCompanyColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.OriginatorsCompany">OriginatorsCompany</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetOriginatorsCompanyFieldValue() As String
			Return MyBase.GetValue(TableUtils.OriginatorsCompanyColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.OriginatorsCompany">OriginatorsCompany</see> column.</p>
		''' <p>This method is a more performant equivalent to SetOriginatorsCompanyValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetOriginatorsCompanyFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.OriginatorsCompanyColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.OriginatorsCompany">OriginatorsCompany</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetOriginatorsCompanyFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.OriginatorsCompanyColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.AssignedTo">AssignedTo</see> column.</p>
		''' <p>This method is a more performant equivalent to GetAssignedToValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetAssignedToValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.AssignedToColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.AssignedTo">AssignedTo</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetAssignedToFieldValue() As String
			Return MyBase.GetValue(TableUtils.AssignedToColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.AssignedTo">AssignedTo</see> column.</p>
		''' <p>This method is a more performant equivalent to SetAssignedToValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetAssignedToFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.AssignedToColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.AssignedTo">AssignedTo</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetAssignedToFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.AssignedToColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ConcernDetails">ConcernDetails</see> column.</p>
		''' <p>This method is a more performant equivalent to GetConcernDetailsValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetConcernDetailsValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ConcernDetailsColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ConcernDetails">ConcernDetails</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetConcernDetailsFieldValue() As String
			Return MyBase.GetValue(TableUtils.ConcernDetailsColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ConcernDetails">ConcernDetails</see> column.</p>
		''' <p>This method is a more performant equivalent to SetConcernDetailsValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetConcernDetailsFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ConcernDetailsColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ConcernDetails">ConcernDetails</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetConcernDetailsFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ConcernDetailsColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.InspectionReportNo">InspectionReportNo</see> column.</p>
		''' <p>This method is a more performant equivalent to GetInspectionReportNoValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetInspectionReportNoValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.InspectionReportNoColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.InspectionReportNo">InspectionReportNo</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetInspectionReportNoFieldValue() As String
			Return MyBase.GetValue(TableUtils.InspectionReportNoColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.InspectionReportNo">InspectionReportNo</see> column.</p>
		''' <p>This method is a more performant equivalent to SetInspectionReportNoValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetInspectionReportNoFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.InspectionReportNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.InspectionReportNo">InspectionReportNo</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetInspectionReportNoFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.InspectionReportNoColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.RecipientName">RecipientName</see> column.</p>
		''' <p>This method is a more performant equivalent to GetRecipientNameValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetRecipientNameValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.RecipientNameColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.RecipientName">RecipientName</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetRecipientNameFieldValue() As String
			Return MyBase.GetValue(TableUtils.RecipientNameColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.RecipientName">RecipientName</see> column.</p>
		''' <p>This method is a more performant equivalent to SetRecipientNameValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetRecipientNameFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.RecipientNameColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.RecipientName">RecipientName</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetRecipientNameFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.RecipientNameColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.RootCause">RootCause</see> column.</p>
		''' <p>This method is a more performant equivalent to GetRootCauseValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetRootCauseValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.RootCauseColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.RootCause">RootCause</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetRootCauseFieldValue() As String
			Return MyBase.GetValue(TableUtils.RootCauseColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.RootCause">RootCause</see> column.</p>
		''' <p>This method is a more performant equivalent to SetRootCauseValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetRootCauseFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.RootCauseColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.RootCause">RootCause</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetRootCauseFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.RootCauseColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CorrectiveAction">CorrectiveAction</see> column.</p>
		''' <p>This method is a more performant equivalent to GetCorrectiveActionValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetCorrectiveActionValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.CorrectiveActionColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.CorrectiveAction">CorrectiveAction</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetCorrectiveActionFieldValue() As String
			Return MyBase.GetValue(TableUtils.CorrectiveActionColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CorrectiveAction">CorrectiveAction</see> column.</p>
		''' <p>This method is a more performant equivalent to SetCorrectiveActionValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCorrectiveActionFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.CorrectiveActionColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.CorrectiveAction">CorrectiveAction</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetCorrectiveActionFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.CorrectiveActionColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Review">Review</see> column.</p>
		''' <p>This method is a more performant equivalent to GetReviewValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetReviewValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ReviewColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Review">Review</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetReviewFieldValue() As String
			Return MyBase.GetValue(TableUtils.ReviewColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Review">Review</see> column.</p>
		''' <p>This method is a more performant equivalent to SetReviewValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetReviewFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ReviewColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Review">Review</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetReviewFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ReviewColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponsibleManager">ResponsibleManager</see> column.</p>
		''' <p>This method is a more performant equivalent to GetResponsibleManagerValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetResponsibleManagerValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.ResponsibleManagerColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ResponsibleManager">ResponsibleManager</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetResponsibleManagerFieldValue() As String
			Return MyBase.GetValue(TableUtils.ResponsibleManagerColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponsibleManager">ResponsibleManager</see> column.</p>
		''' <p>This method is a more performant equivalent to SetResponsibleManagerValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponsibleManagerFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.ResponsibleManagerColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.ResponsibleManager">ResponsibleManager</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetResponsibleManagerFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ResponsibleManagerColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Status">Status</see> column.</p>
		''' <p>This method is a more performant equivalent to GetStatusValue().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetStatusValue() As ColumnValue
			Return MyBase.GetValue(TableUtils.StatusColumn)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.Status">Status</see> column as a <see cref="String"/>.</p>
		''' </summary>
		Public Function GetStatusFieldValue() As String
			Return MyBase.GetValue(TableUtils.StatusColumn).ToString()
		End Function
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Status">Status</see> column.</p>
		''' <p>This method is a more performant equivalent to SetStatusValue(ColumnValue).(As such it 
		''' breaks the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
			MyBase.SetValue(val, TableUtils.StatusColumn)
		End Sub
		
		''' <summary>
		''' <p>Sets the value of the <see cref="CorrectiveActionTable.Status">Status</see> column.</p>
		''' </summary>
		''' <remarks>This method will not immediately update the underlying data store, this record must be added to 
		''' a database transaction to achieve a permanent result.</remarks>
		Public Sub SetStatusFieldValue(ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
		End Sub
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ID0">ID</see> column.</p>
		''' <p>This method is a more performant equivalent to GetID0Value().(As such it breaks
		''' the documented contract of the corresponding typed value class.)</p>
		''' </summary>
		Public Function GetID0Value() As ColumnValue
			' ID0 is the only column in this class with getters and no setter overloads. No method
			' here writes it.
			Return MyBase.GetValue(TableUtils.ID0Column)
		End Function
		
		''' <summary>
		''' <p>Gets the value of the <see cref="CorrectiveActionTable.ID0">ID</see> column as a <see cref="Int32"/>.</p>
		''' </summary>
		Public Function GetID0FieldValue() As Int32
			' As with CategoryID, the Int32 result cannot represent a null ID0. Use GetID0Value to
			' see the raw value.
			Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
		End Function
		
#End Region
		
#Region "Convenience methods to get/set the values of fields"
		
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.CARNo">CARNo</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>CARNo</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property CARNo() As String
				Get
					' This property and GetCARNoFieldValue read the same column with the same
					' conversion. When one of them changes, change the other too, or the two
					' access paths will disagree.
					Return MyBase.GetValue(TableUtils.CARNoColumn).ToString()
				End Get
				Set
					' The String property wraps the value directly, the same path as
					' SetCARNoFieldValue(String). Both setters must stay on the same path.
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.CARNoColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.CategoryID">CategoryID</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="Int32"/> object representing the <c>CategoryID</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property CategoryID() As Int32
				Get
					' The getter converts with ToInt32, the same as GetCategoryIDFieldValue.
					' Because the result is an Int32, a null CategoryID cannot be seen through
					' this property.
					Return MyBase.GetValue(TableUtils.CategoryIDColumn).ToInt32()
				End Get
				Set
					' The Int32 property setter always writes a number and wraps it in a new
					' ColumnValue, not SetString. It does not go through the text path used by
					' SetCategoryIDFieldValue(String).
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.CategoryIDColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.Type">Type</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>Type</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property Type() As String
				Get
					Return MyBase.GetValue(TableUtils.TypeColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.TypeColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ActionType">ActionType</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>ActionType</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ActionType() As String
				Get
					Return MyBase.GetValue(TableUtils.ActionTypeColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ActionTypeColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.SubjectOfCAR">SubjectOfCAR</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>SubjectOfCAR</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property SubjectOfCAR() As String
				Get
					Return MyBase.GetValue(TableUtils.SubjectOfCARColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.SubjectOfCARColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.Priority">Priority</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>Priority</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property Priority() As String
				Get
					Return MyBase.GetValue(TableUtils.PriorityColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.PriorityColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.DepartmentNo">DepartmentNo</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>DepartmentNo</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property DepartmentNo() As String
				Get
					Return MyBase.GetValue(TableUtils.DepartmentNoColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.DepartmentNoColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ActivatingDate">ActivatingDate</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="DateTime"/> object representing the <c>ActivatingDate</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ActivatingDate() As DateTime
				Get
					Return MyBase.GetValue(TableUtils.ActivatingDateColumn).ToDateTime()
				End Get
				Set
					' The DateTime value cannot be Nothing, so assigning this property always
					' writes a date. Clearing ActivatingDate has to go through the ColumnValue
					' setter.
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ActivatingDateColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ResponseRequiredDate">ResponseRequiredDate</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="DateTime"/> object representing the <c>ResponseRequiredDate</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ResponseRequiredDate() As DateTime
				Get
					Return MyBase.GetValue(TableUtils.ResponseRequiredDateColumn).ToDateTime()
				End Get
				Set
					' Assigning this property always writes a date. Clearing ResponseRequiredDate
					' has to go through the ColumnValue setter.
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ResponseRequiredDateColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ResponseDate">ResponseDate</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="DateTime"/> object representing the <c>ResponseDate</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ResponseDate() As DateTime
				Get
					Return MyBase.GetValue(TableUtils.ResponseDateColumn).ToDateTime()
				End Get
				Set
					' Assigning this property always writes a date. Clearing ResponseDate has to
					' go through the ColumnValue setter.
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ResponseDateColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ClosingDate">ClosingDate</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="DateTime"/> object representing the <c>ClosingDate</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ClosingDate() As DateTime
				Get
					Return MyBase.GetValue(TableUtils.ClosingDateColumn).ToDateTime()
				End Get
				Set
					' Assigning this property always writes a date. Clearing ClosingDate has to go
					' through the ColumnValue setter.
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ClosingDateColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.PartNo">PartNo</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>PartNo</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property PartNo() As String
				Get
					Return MyBase.GetValue(TableUtils.PartNoColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.PartNoColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.Originator">Originator</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>Originator</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property Originator() As String
				Get
					Return MyBase.GetValue(TableUtils.OriginatorColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.OriginatorColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.OriginatorsCompany">OriginatorsCompany</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>OriginatorsCompany</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property OriginatorsCompany() As String
				Get
					Return MyBase.GetValue(TableUtils.OriginatorsCompanyColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.OriginatorsCompanyColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.AssignedTo">AssignedTo</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>AssignedTo</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property AssignedTo() As String
				Get
					Return MyBase.GetValue(TableUtils.AssignedToColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.AssignedToColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ConcernDetails">ConcernDetails</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>ConcernDetails</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ConcernDetails() As String
				Get
					Return MyBase.GetValue(TableUtils.ConcernDetailsColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ConcernDetailsColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.InspectionReportNo">InspectionReportNo</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>InspectionReportNo</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property InspectionReportNo() As String
				Get
					Return MyBase.GetValue(TableUtils.InspectionReportNoColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.InspectionReportNoColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.RecipientName">RecipientName</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>RecipientName</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property RecipientName() As String
				Get
					Return MyBase.GetValue(TableUtils.RecipientNameColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.RecipientNameColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.RootCause">RootCause</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>RootCause</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property RootCause() As String
				Get
					Return MyBase.GetValue(TableUtils.RootCauseColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.RootCauseColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.CorrectiveAction">CorrectiveAction</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>CorrectiveAction</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property CorrectiveAction() As String
				Get
					Return MyBase.GetValue(TableUtils.CorrectiveActionColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.CorrectiveActionColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.Review">Review</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>Review</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property Review() As String
				Get
					Return MyBase.GetValue(TableUtils.ReviewColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ReviewColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.ResponsibleManager">ResponsibleManager</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>ResponsibleManager</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property ResponsibleManager() As String
				Get
					Return MyBase.GetValue(TableUtils.ResponsibleManagerColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.ResponsibleManagerColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets or sets the value of the <see cref="CorrectiveActionTable.Status">Status</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="String"/> object representing the <c>Status</c> column's value.
			''' </value>
			''' 
			''' <remarks>
			''' <p>Setting the field to a new value does not immediately change it in the database.
			''' The record must be added to a database transaction to achieve a permanent change.</p>
			''' </remarks>
			Public Property Status() As String
				Get
					Return MyBase.GetValue(TableUtils.StatusColumn).ToString()
				End Get
				Set
					Dim valCol As ColumnValue = New ColumnValue(value)
					MyBase.SetValue(valCol, TableUtils.StatusColumn)
				End Set
			End Property
			
			''' <summary>
			''' Gets the value of the <see cref="CorrectiveActionTable.ID0">ID</see> column.
			''' </summary>
			''' 
			''' <value>
			''' A <see cref="Int32"/> object representing the <c>ID0</c> column's value.
			''' </value>
			Public ReadOnly Property ID0() As Int32
				Get
					' The property has no Set accessor, matching the missing ID0 setter methods
					' above.
					Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
				End Get
			End Property
			
#End Region
		
	End Class
		
#End Region
	
End Namespace
