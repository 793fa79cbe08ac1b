Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business
	''' <summary>
	''' The generated superclass for the <see cref="SupplierContactRecord"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="Business.SupplierContactTable"></see> class.
	''' </remarks>
	''' <seealso cref="Business.SupplierContactTable"></seealso>
	''' <seealso cref="Business.SupplierContactRecord"></seealso>

Public Class BaseSupplierContactRecord
		Inherits PrimaryKeyRecord
#Region "Shared Convenience Methods"


#End Region

#Region "Component Constructor"

		''' <summary>
		''' Constructs a BaseSupplierContactRecord
		''' </summary>
		Protected Sub New()
			' TableUtils is a shared read-only field, so its initializer has already run before
			' any instance constructor starts. Every record of this class is therefore built
			' against the one SupplierContactTable instance, not a table object of its own.
			MyBase.New(TableUtils)
		End Sub

		''' <summary>
		''' Constructs a BaseSupplierContactRecord
		''' </summary>
		Protected Sub New(ByVal record As PrimaryKeyRecord)
			' The given record is passed on together with the same shared table object. A record
			' built this way uses the same column definitions as one made by the parameterless
			' constructor.
			MyBase.New(record, TableUtils)
		End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.SupplierCode"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetSupplierCodeFieldValue"></seealso>
		''' <seealso cref="SetSupplierCodeFieldValue(ColumnValue)"></seealso>
		Public Function GetSupplierCodeValue() As ColumnValue
			' This returns the ColumnValue itself rather than its text. The result can be handed
			' straight back to SetSupplierCodeFieldValue(ColumnValue) without a round trip through
			' a string.
			Return GetValue(TableUtils.SupplierCodeColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.SupplierCode"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetSupplierCodeValue"></seealso>
		''' <seealso cref="SetSupplierCodeFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetSupplierCodeFieldValue() As String
			' The text comes from ColumnValue.ToString. The SupplierCode property getter makes the
			' same call, so for the same record the two always return the same string.
			Return GetValue(TableUtils.SupplierCodeColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.SupplierCode"></see> column value.
		''' </summary>
		''' <seealso cref="SetSupplierCodeFieldValue(String)"></seealso>
		''' <seealso cref="GetSupplierCodeValue"></seealso>
		Public Sub SetSupplierCodeFieldValue(ByVal val As ColumnValue)
			' The caller's ColumnValue goes to SetValue without being wrapped. The String overload
			' below differs only in building a new ColumnValue first.
			SetValue(val, TableUtils.SupplierCodeColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.SupplierCode"></see> column value.
		''' </summary>
		''' <seealso cref="SetSupplierCodeFieldValue(String)"></seealso>
		''' <seealso cref="GetSupplierCodeValue"></seealso>
		Public Sub SetSupplierCodeFieldValue(ByVal val As String)
			' The text is wrapped in a new ColumnValue before it is stored, the same two steps the
			' SupplierCode property setter takes. Change both together or they will start to
			' disagree.
			SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.ContactName"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetContactNameFieldValue"></seealso>
		''' <seealso cref="SetContactNameFieldValue(ColumnValue)"></seealso>
		Public Function GetContactNameValue() As ColumnValue
			' The four ContactName methods and the ContactName property must all name
			' TableUtils.ContactNameColumn. Every column field has the same type, so a swapped
			' column would compile and then read or write the wrong field.
			Return GetValue(TableUtils.ContactNameColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.ContactName"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetContactNameValue"></seealso>
		''' <seealso cref="SetContactNameFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetContactNameFieldValue() As String
			' The string form goes through ToString on the column value, the same as the
			' ContactName property getter.
			Return GetValue(TableUtils.ContactNameColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.ContactName"></see> column value.
		''' </summary>
		''' <seealso cref="SetContactNameFieldValue(String)"></seealso>
		''' <seealso cref="GetContactNameValue"></seealso>
		Public Sub SetContactNameFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.ContactNameColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.ContactName"></see> column value.
		''' </summary>
		''' <seealso cref="SetContactNameFieldValue(String)"></seealso>
		''' <seealso cref="GetContactNameValue"></seealso>
		Public Sub SetContactNameFieldValue(ByVal val As String)
			' The same wrapping as the ContactName property setter; keep the two in step.
			SetValue(New ColumnValue(val), TableUtils.ContactNameColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Position"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetPositionFieldValue"></seealso>
		''' <seealso cref="SetPositionFieldValue(ColumnValue)"></seealso>
		Public Function GetPositionValue() As ColumnValue
			' Every Position accessor and the Position property use TableUtils.PositionColumn.
			' Renaming or moving the column means updating all five places.
			Return GetValue(TableUtils.PositionColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Position"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetPositionValue"></seealso>
		''' <seealso cref="SetPositionFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetPositionFieldValue() As String
			' The text is produced the same way as by the Position property getter.
			Return GetValue(TableUtils.PositionColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Position"></see> column value.
		''' </summary>
		''' <seealso cref="SetPositionFieldValue(String)"></seealso>
		''' <seealso cref="GetPositionValue"></seealso>
		Public Sub SetPositionFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.PositionColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Position"></see> column value.
		''' </summary>
		''' <seealso cref="SetPositionFieldValue(String)"></seealso>
		''' <seealso cref="GetPositionValue"></seealso>
		Public Sub SetPositionFieldValue(ByVal val As String)
			' The new ColumnValue is built from the caller's string exactly as the Position
			' property setter does it.
			SetValue(New ColumnValue(val), TableUtils.PositionColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Department"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetDepartmentFieldValue"></seealso>
		''' <seealso cref="SetDepartmentFieldValue(ColumnValue)"></seealso>
		Public Function GetDepartmentValue() As ColumnValue
			' Every Department accessor and the Department property use
			' TableUtils.DepartmentColumn. A mismatch in any one of them is not caught at compile
			' time.
			Return GetValue(TableUtils.DepartmentColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Department"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetDepartmentValue"></seealso>
		''' <seealso cref="SetDepartmentFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetDepartmentFieldValue() As String
			' The string result comes from ToString, matching the Department property getter.
			Return GetValue(TableUtils.DepartmentColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Department"></see> column value.
		''' </summary>
		''' <seealso cref="SetDepartmentFieldValue(String)"></seealso>
		''' <seealso cref="GetDepartmentValue"></seealso>
		Public Sub SetDepartmentFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.DepartmentColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Department"></see> column value.
		''' </summary>
		''' <seealso cref="SetDepartmentFieldValue(String)"></seealso>
		''' <seealso cref="GetDepartmentValue"></seealso>
		Public Sub SetDepartmentFieldValue(ByVal val As String)
			' The wrapping matches the Department property setter; change them together.
			SetValue(New ColumnValue(val), TableUtils.DepartmentColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Telephone"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetTelephoneFieldValue"></seealso>
		''' <seealso cref="SetTelephoneFieldValue(ColumnValue)"></seealso>
		Public Function GetTelephoneValue() As ColumnValue
			' Every Telephone accessor and the Telephone property use TableUtils.TelephoneColumn.
			' Telephone and Fax sit next to each other and share the same pattern, so check that
			' the column names stay distinct when editing.
			Return GetValue(TableUtils.TelephoneColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Telephone"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetTelephoneValue"></seealso>
		''' <seealso cref="SetTelephoneFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetTelephoneFieldValue() As String
			' The text is produced the same way as by the Telephone property getter.
			Return GetValue(TableUtils.TelephoneColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Telephone"></see> column value.
		''' </summary>
		''' <seealso cref="SetTelephoneFieldValue(String)"></seealso>
		''' <seealso cref="GetTelephoneValue"></seealso>
		Public Sub SetTelephoneFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.TelephoneColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Telephone"></see> column value.
		''' </summary>
		''' <seealso cref="SetTelephoneFieldValue(String)"></seealso>
		''' <seealso cref="GetTelephoneValue"></seealso>
		Public Sub SetTelephoneFieldValue(ByVal val As String)
			' The wrapping matches the Telephone property setter.
			SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Fax"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetFaxFieldValue"></seealso>
		''' <seealso cref="SetFaxFieldValue(ColumnValue)"></seealso>
		Public Function GetFaxValue() As ColumnValue
			' Every Fax accessor and the Fax property use TableUtils.FaxColumn. Copying from the
			' Telephone block without changing the column would silently write telephone data.
			Return GetValue(TableUtils.FaxColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Fax"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetFaxValue"></seealso>
		''' <seealso cref="SetFaxFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetFaxFieldValue() As String
			' The string result comes from ToString, matching the Fax property getter.
			Return GetValue(TableUtils.FaxColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Fax"></see> column value.
		''' </summary>
		''' <seealso cref="SetFaxFieldValue(String)"></seealso>
		''' <seealso cref="GetFaxValue"></seealso>
		Public Sub SetFaxFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.FaxColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Fax"></see> column value.
		''' </summary>
		''' <seealso cref="SetFaxFieldValue(String)"></seealso>
		''' <seealso cref="GetFaxValue"></seealso>
		Public Sub SetFaxFieldValue(ByVal val As String)
			' The wrapping matches the Fax property setter.
			SetValue(New ColumnValue(val), TableUtils.FaxColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Email"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetEmailFieldValue"></seealso>
		''' <seealso cref="SetEmailFieldValue(ColumnValue)"></seealso>
		Public Function GetEmailValue() As ColumnValue
			' Every Email accessor and the Email property use TableUtils.EmailColumn. No format is
			' checked here; whatever text is given is stored.
			Return GetValue(TableUtils.EmailColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Email"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetEmailValue"></seealso>
		''' <seealso cref="SetEmailFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetEmailFieldValue() As String
			' The text is produced the same way as by the Email property getter.
			Return GetValue(TableUtils.EmailColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Email"></see> column value.
		''' </summary>
		''' <seealso cref="SetEmailFieldValue(String)"></seealso>
		''' <seealso cref="GetEmailValue"></seealso>
		Public Sub SetEmailFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.EmailColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Email"></see> column value.
		''' </summary>
		''' <seealso cref="SetEmailFieldValue(String)"></seealso>
		''' <seealso cref="GetEmailValue"></seealso>
		Public Sub SetEmailFieldValue(ByVal val As String)
			' The wrapping matches the Email property setter; no check is made on the string
			' first.
			SetValue(New ColumnValue(val), TableUtils.EmailColumn)
		End Sub

		''' <summary>
		''' Gets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Notes"></see> column.
		''' </summary>
		''' <returns>The underlying field value as a <see cref="ColumnValue"></see> object.</returns>
		''' <seealso cref="GetNotesFieldValue"></seealso>
		''' <seealso cref="SetNotesFieldValue(ColumnValue)"></seealso>
		Public Function GetNotesValue() As ColumnValue
			' Every Notes accessor and the Notes property use TableUtils.NotesColumn.
			Return GetValue(TableUtils.NotesColumn)
		End Function

		''' <summary>
		''' Gets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Notes"></see> column value.
		''' </summary>
		''' <returns>The underlying field value as a .NET Framework type.</returns>
		''' <seealso cref="GetNotesValue"></seealso>
		''' <seealso cref="SetNotesFieldValue(String)"></seealso>
		''' <remarks>If the field is a lookup field, this property will report the
		''' value of the primary field in the lookup record.</remarks>
		Public Function GetNotesFieldValue() As String
			' The string result comes from ToString, matching the Notes property getter.
			Return GetValue(TableUtils.NotesColumn).ToString()
		End Function

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Notes"></see> column value.
		''' </summary>
		''' <seealso cref="SetNotesFieldValue(String)"></seealso>
		''' <seealso cref="GetNotesValue"></seealso>
		Public Sub SetNotesFieldValue(ByVal val As ColumnValue)
			SetValue(val, TableUtils.NotesColumn)
		End Sub

		''' <summary>
		''' Sets the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Notes"></see> column value.
		''' </summary>
		''' <seealso cref="SetNotesFieldValue(String)"></seealso>
		''' <seealso cref="GetNotesValue"></seealso>
		Public Sub SetNotesFieldValue(ByVal val As String)
			' The wrapping matches the Notes property setter.
			SetValue(New ColumnValue(val), TableUtils.NotesColumn)
		End Sub

#Region "Convenience properties to get/set field values"

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.SupplierCode"></see> column.
		''' </summary>
		''' <seealso cref="GetSupplierCodeValue"></seealso>
		''' <seealso cref="SetSupplierCodeFieldValue(ColumnValue)"></seealso>
		Public Property SupplierCode() As String
			Get
				' This getter repeats GetSupplierCodeFieldValue instead of calling it. A change to
				' how the text is produced must be made in both places.
				Return GetValue(TableUtils.SupplierCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				' This setter repeats SetSupplierCodeFieldValue(String) instead of calling it;
				' keep the two in step.
				SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.ContactName"></see> column.
		''' </summary>
		''' <seealso cref="GetContactNameValue"></seealso>
		''' <seealso cref="SetContactNameFieldValue(ColumnValue)"></seealso>
		Public Property ContactName() As String
			Get
				' The getter mirrors GetContactNameFieldValue and must stay in step with it.
				Return GetValue(TableUtils.ContactNameColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.ContactNameColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Position"></see> column.
		''' </summary>
		''' <seealso cref="GetPositionValue"></seealso>
		''' <seealso cref="SetPositionFieldValue(ColumnValue)"></seealso>
		Public Property Position() As String
			Get
				' The getter mirrors GetPositionFieldValue and must stay in step with it.
				Return GetValue(TableUtils.PositionColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.PositionColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Department"></see> column.
		''' </summary>
		''' <seealso cref="GetDepartmentValue"></seealso>
		''' <seealso cref="SetDepartmentFieldValue(ColumnValue)"></seealso>
		Public Property Department() As String
			Get
				' The getter mirrors GetDepartmentFieldValue and must stay in step with it.
				Return GetValue(TableUtils.DepartmentColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.DepartmentColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Telephone"></see> column.
		''' </summary>
		''' <seealso cref="GetTelephoneValue"></seealso>
		''' <seealso cref="SetTelephoneFieldValue(ColumnValue)"></seealso>
		Public Property Telephone() As String
			Get
				' The getter mirrors GetTelephoneFieldValue and must stay in step with it.
				Return GetValue(TableUtils.TelephoneColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Fax"></see> column.
		''' </summary>
		''' <seealso cref="GetFaxValue"></seealso>
		''' <seealso cref="SetFaxFieldValue(ColumnValue)"></seealso>
		Public Property Fax() As String
			Get
				' The getter mirrors GetFaxFieldValue and must stay in step with it.
				Return GetValue(TableUtils.FaxColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.FaxColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Email"></see> column.
		''' </summary>
		''' <seealso cref="GetEmailValue"></seealso>
		''' <seealso cref="SetEmailFieldValue(ColumnValue)"></seealso>
		Public Property Email() As String
			Get
				' The getter mirrors GetEmailFieldValue and must stay in step with it.
				Return GetValue(TableUtils.EmailColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.EmailColumn)
			End Set
		End Property

		''' <summary>
		''' Gets or sets the value of the underlying <see cref="Data.SqlProvider.SupplierContactSqlTable.Notes"></see> column.
		''' </summary>
		''' <seealso cref="GetNotesValue"></seealso>
		''' <seealso cref="SetNotesFieldValue(ColumnValue)"></seealso>
		Public Property Notes() As String
			Get
				' The getter mirrors GetNotesFieldValue and must stay in step with it.
				Return GetValue(TableUtils.NotesColumn).ToString()
			End Get
			Set(ByVal val As String)
				SetValue(New ColumnValue(val), TableUtils.NotesColumn)
			End Set
		End Property


#End Region

#End Region


		' static instance, accessible through the generated superclass
		Public Shared ReadOnly TableUtils As SupplierContactTable = SupplierContactTable.Instance
	End Class

	''' <summary>
	''' An instance of this class contains all the details about a single
	''' row in the <c>SupplierContact</c> table.
	''' </summary>
	''' <seealso cref="Data.SqlProvider.SupplierContactSqlTable"></seealso>
	''' <seealso cref="Business.SupplierContactRecord"></seealso>
	<Serializable()> _
Public Class SupplierContactRecord
		Inherits BaseSupplierContactRecord


		''' <summary>
		''' Both base constructors are protected, so of the constructors here only this one is
		''' public. It is the way to create a SupplierContactRecord directly.
		''' </summary>
		Public Sub New()
			' This reaches the protected base constructor, which binds the new record to the
			' shared SupplierContactTable.
			MyBase.New()

		End Sub
	End Class
End Namespace
