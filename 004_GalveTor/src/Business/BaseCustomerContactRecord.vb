#Region "Using statements"

Option Strict Off
Imports BaseClasses.Data
Imports System

#End Region


Namespace Business

' <summary>
' The generated superclass for the <see cref="CustomerContactRecord"></see> class.
'
' </summary>
' <remarks>
' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
' use the methods of the <see cref="CustomerContactTable"></see> class.
' </remarks>
' <seealso cref="CustomerContactTable"></seealso>
' <seealso cref="CustomerContactRecord"></seealso>

Public Class BaseCustomerContactRecord
    Inherits PrimaryKeyRecord

#Region "Convenience methods to get/set values of fields"
	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the CustomerCode field.
    ' </summary>
    Public Function GetCustomerCodeValue() As ColumnValue

        ' Returns the ColumnValue without converting it, so callers can examine it before turning
        ' it into text. GetCustomerCodeFieldValue and the CustomerCode property call the same
        ' GetValue and then apply ToString.
        Return Me.GetValue(TableUtils.CustomerCodeColumn)

    End Function


    ' <summary>
    ' Returns the value of the CustomerCode
    ' field as a String.
    ' </summary>
    Public Function GetCustomerCodeFieldValue() As String

        ' The result of GetValue is dereferenced at once, so this relies on GetValue returning an
        ' object for the column. How an empty or null field reads as text is left to
        ' ColumnValue.ToString. The same rule holds for every String getter and property in this
        ' class.
        Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)

        ' Hands the caller's ColumnValue to SetValue as it is. The String overload below wraps its
        ' argument first, and both write the same column.
        Me.SetValue(val, TableUtils.CustomerCodeColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetCustomerCodeFieldValue(ByVal val As String)

        ' A Nothing or empty string is still wrapped in a ColumnValue rather than being rejected
        ' here. What that stores in the field is decided by the ColumnValue constructor and
        ' SetValue.
        ' The value comes first and the column second in SetValue, the same order the ColumnValue
        ' overload uses.
        Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the ContactName field.
    ' </summary>
    Public Function GetContactNameValue() As ColumnValue

        ' Every accessor names its column through TableUtils. The getters, both setters and the
        ' property for one field must all use the same column, or a value written through one path
        ' would not be read back through another.
        Return Me.GetValue(TableUtils.ContactNameColumn)

    End Function


    ' <summary>
    ' Returns the value of the ContactName
    ' field as a String.
    ' </summary>
    Public Function GetContactNameFieldValue() As String

        Return Me.GetValue(TableUtils.ContactNameColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetContactNameFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.ContactNameColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetContactNameFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.ContactNameColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Position field.
    ' </summary>
    Public Function GetPositionValue() As ColumnValue

        Return Me.GetValue(TableUtils.PositionColumn)

    End Function


    ' <summary>
    ' Returns the value of the Position
    ' field as a String.
    ' </summary>
    Public Function GetPositionFieldValue() As String

        Return Me.GetValue(TableUtils.PositionColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetPositionFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.PositionColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetPositionFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.PositionColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Department field.
    ' </summary>
    Public Function GetDepartmentValue() As ColumnValue

        Return Me.GetValue(TableUtils.DepartmentColumn)

    End Function


    ' <summary>
    ' Returns the value of the Department
    ' field as a String.
    ' </summary>
    Public Function GetDepartmentFieldValue() As String

        Return Me.GetValue(TableUtils.DepartmentColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetDepartmentFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.DepartmentColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetDepartmentFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.DepartmentColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Telephone field.
    ' </summary>
    Public Function GetTelephoneValue() As ColumnValue

        Return Me.GetValue(TableUtils.TelephoneColumn)

    End Function


    ' <summary>
    ' Returns the value of the Telephone
    ' field as a String.
    ' </summary>
    Public Function GetTelephoneFieldValue() As String

        Return Me.GetValue(TableUtils.TelephoneColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetTelephoneFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.TelephoneColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetTelephoneFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Fax field.
    ' </summary>
    Public Function GetFaxValue() As ColumnValue

        Return Me.GetValue(TableUtils.FaxColumn)

    End Function


    ' <summary>
    ' Returns the value of the Fax
    ' field as a String.
    ' </summary>
    Public Function GetFaxFieldValue() As String

        Return Me.GetValue(TableUtils.FaxColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetFaxFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.FaxColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetFaxFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.FaxColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Email field.
    ' </summary>
    Public Function GetEmailValue() As ColumnValue

        Return Me.GetValue(TableUtils.EmailColumn)

    End Function


    ' <summary>
    ' Returns the value of the Email
    ' field as a String.
    ' </summary>
    Public Function GetEmailFieldValue() As String

        Return Me.GetValue(TableUtils.EmailColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetEmailFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.EmailColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetEmailFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.EmailColumn)

    End Sub

	
    ' <summary>
    ' Returns a ColumnValue object that can be used to populate the value of the Notes field.
    ' </summary>
    Public Function GetNotesValue() As ColumnValue

        Return Me.GetValue(TableUtils.NotesColumn)

    End Function


    ' <summary>
    ' Returns the value of the Notes
    ' field as a String.
    ' </summary>
    Public Function GetNotesFieldValue() As String

        Return Me.GetValue(TableUtils.NotesColumn).ToString()

    End Function

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type ColumnValue to set to</param>
    Public Sub SetNotesFieldValue(ByVal val As ColumnValue)

        Me.SetValue(val, TableUtils.NotesColumn)

    End Sub

    ' <summary>
    ' Sets the underlying field to the specified value.
    ' </summary>
    ' <param name="val">Specify the value of type String to set to</param>
    Public Sub SetNotesFieldValue(ByVal val As String)

        Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)

    End Sub

	
#End Region

#Region "Convenience properties to get/set values of fields"

    ' <summary>
    ' This is a property that provides direct access to the value of the record's CustomerCode field.
    ' </summary>
    Public Property CustomerCode() As String
        Get
            ' This property repeats GetCustomerCodeFieldValue and
            ' SetCustomerCodeFieldValue(String). A change to how a field is read or written has to
            ' be made in both the methods and the property, and the same holds for every field
            ' below.
            Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
            ' A new ColumnValue is made on every assignment, so setting the property never reuses
            ' an earlier ColumnValue object.
            Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's ContactName field.
    ' </summary>
    Public Property ContactName() As String
        Get
            Return Me.GetValue(TableUtils.ContactNameColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.ContactNameColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Position field.
    ' </summary>
    Public Property Position() As String
        Get
            Return Me.GetValue(TableUtils.PositionColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.PositionColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Department field.
    ' </summary>
    Public Property Department() As String
        Get
            Return Me.GetValue(TableUtils.DepartmentColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.DepartmentColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Telephone field.
    ' </summary>
    Public Property Telephone() As String
        Get
            Return Me.GetValue(TableUtils.TelephoneColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Fax field.
    ' </summary>
    Public Property Fax() As String
        Get
            Return Me.GetValue(TableUtils.FaxColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.FaxColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Email field.
    ' </summary>
    Public Property Email() As String
        Get
            Return Me.GetValue(TableUtils.EmailColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.EmailColumn)
        End Set
    End Property
	
    ' <summary>
    ' This is a property that provides direct access to the value of the record's Notes field.
    ' </summary>
    Public Property Notes() As String
        Get
            ' Notes is read with ToString like the shorter fields, so its text passes through the
            ' same ColumnValue conversion as the others.
            Return Me.GetValue(TableUtils.NotesColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
        End Set
    End Property
	
#End Region	

#Region "Shared helper properties"

    ''' <summary>
    ''' All records of this class share this one table object, and both constructors hand it to the
    ''' base class. The shared initializer runs before the first instance is built, so TableUtils is
    ''' already set when either constructor uses it. ReadOnly fixes only the reference, not the
    ''' state of the table object.
    ''' </summary>
    Public Shared ReadOnly TableUtils As CustomerContactTable = CustomerContactTable.Instance

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Protected, so only a subclass such as CustomerContactRecord can create a record. It is bound
    ''' to the shared table object rather than a new one, which ties every record to the same column
    ''' definitions.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds a record from an existing PrimaryKeyRecord and binds it to the same shared table
    ''' object. What is taken over from the given record is decided by the base class, not here.
    ''' </summary>
    Protected Sub New(ByVal record As PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

#End Region

End Class
End Namespace
