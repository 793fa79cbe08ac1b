Imports System
Imports System.Data

Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Business

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="CustomerRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="CustomerTable"></see> class.
''' </remarks>
''' <seealso cref="CustomerTable"></seealso>
''' <seealso cref="CustomerRecord"></seealso>

Public Class BaseCustomerRecord
        Inherits PrimaryKeyRecord

    ''' <summary>
    ''' Every record of this class shares this one table object. The constructors hand it to the
    ''' base record, and every accessor below takes its column objects from it. A Shared ReadOnly
    ''' field is set when the type is first used, before any instance exists, so no constructor ever
    ''' sees it empty.
    ''' </summary>
    Public Shared ReadOnly TableUtils as CustomerTable = CustomerTable.Instance

#Region "Constructors"

    ''' <summary>
    ''' Constructor for a new null record object.
    ''' </summary>
    Protected Sub New () 
            ' Protected, so only a derived class such as CustomerRecord can call it. The record is
            ' always bound to the shared CustomerTable instance.
            MyBase.New(TableUtils)

    End Sub

    ''' <summary>
    ''' Constructor for an existing record object.
    ''' </summary>
    ''' <param name="record">The primary key record to make a copy of.</param>
    Protected Sub New (ByVal record As PrimaryKeyRecord)
		' Builds this record from an existing PrimaryKeyRecord. The table passed to the base is
		' always TableUtils, whatever record is given. Protected, so only derived classes can call
		' it.
		Mybase.New(record, TableUtils)
    End Sub

#End Region

#Region "Convenience methods to get field names"

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CustomerCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerCode"></seealso>
    Public Function GetCustomerCodeValue() As ColumnValue
        ' Returns the stored ColumnValue with no conversion. Use this rather than
        ' GetCustomerCodeFieldValue when the caller needs the field as the record holds it.
        Return Me.GetValue(TableUtils.CustomerCodeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.CustomerCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerCode"></seealso>
	Public Function GetCustomerCodeFieldValue() As String 
		' Converts the stored value with ToString. What an unset field turns into is decided by
		' ColumnValue, not here.
		Return (Me.GetValue(TableUtils.CustomerCodeColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerCode" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerCode"></seealso>
	Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
		' The ColumnValue is passed to SetValue as given, with the column taken from the shared
		' table.
		Me.SetValue(val, TableUtils.CustomerCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerCode" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerCode"></seealso>
	Public Sub SetCustomerCodeFieldValue(ByVal val As String)
		' For a text column the string is wrapped directly in a ColumnValue, so no parsing takes
		' place. Nothing is also passed straight to the ColumnValue constructor.
		Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CustomerTitle" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerTitle"></seealso>
    Public Function GetCustomerTitleValue() As ColumnValue
        ' Returns the raw ColumnValue for CustomerTitle. The String accessors below convert it
        ' with ToString.
        Return Me.GetValue(TableUtils.CustomerTitleColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.CustomerTitle" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerTitle"></seealso>
	Public Function GetCustomerTitleFieldValue() As String 
		' Text comes back through ToString, the same conversion the CustomerTitle property uses.
		Return (Me.GetValue(TableUtils.CustomerTitleColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerTitle" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerTitle"></seealso>
	Public Sub SetCustomerTitleFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CustomerTitleColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerTitle" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerTitle"></seealso>
	Public Sub SetCustomerTitleFieldValue(ByVal val As String)
		' The title is wrapped as text without any trimming or length check. Any limit on the
		' column is applied outside this class.
		Me.SetValue(New ColumnValue(val), TableUtils.CustomerTitleColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
    Public Function GetCategoryIDValue() As ColumnValue
        ' Returns the raw ColumnValue for CategoryID. The Integer getter below converts it with
        ' ToInt32.
        Return Me.GetValue(TableUtils.CategoryIDColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (int)this.GetInt32(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Function GetCategoryIDFieldValue() As Integer 
		' Reads the field as Integer through ToInt32. A value stored by the Long, Double or
		' Decimal overloads only becomes an Integer at this point.
		Return (Me.GetValue(TableUtils.CategoryIDColumn).ToInt32())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
		' The ColumnValue is stored as given. Its type does not have to match the Integer column.
		Me.SetValue(val, TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Sub SetCategoryIDFieldValue(ByVal val As String)
		' CategoryID is an Integer column, yet this text overload passes the string and the column
		' to SetString instead of wrapping it in a ColumnValue as the text columns do. Turning
		' text such as "12" into the column's type, and dealing with text that is not a number, is
		' left to the base record.
		Me.SetString(val, TableUtils.CategoryIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Sub SetCategoryIDFieldValue(ByVal val As Double)
		' The Double is wrapped exactly as given. A fraction such as 3.7 is neither rounded nor
		' truncated here. The field is later read back as Integer through ToInt32, so the
		' conversion happens at read time and not in this setter.
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
		' The Decimal goes into the ColumnValue unchanged. Nothing here narrows it to the Integer
		' that GetCategoryIDFieldValue returns.
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CategoryID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CategoryID"></seealso>
	Public Sub SetCategoryIDFieldValue(ByVal val As Long)
		' A Long can exceed Integer range, which is -2,147,483,648 to 2,147,483,647. This overload
		' stores it without a range check. The CategoryID property setter only accepts Integer, so
		' it can never pass such a value.
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.SalesRepresantative" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.SalesRepresantative"></seealso>
    Public Function GetSalesRepresantativeValue() As ColumnValue
        ' Returns the raw ColumnValue for SalesRepresantative, the column name as spelled in
        ' CustomerTable.
        Return Me.GetValue(TableUtils.SalesRepresantativeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.SalesRepresantative" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.SalesRepresantative"></seealso>
	Public Function GetSalesRepresantativeFieldValue() As String 
		' Converts with ToString. The value is returned as text even though the name suggests a
		' reference to another record.
		Return (Me.GetValue(TableUtils.SalesRepresantativeColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.SalesRepresantative" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.SalesRepresantative"></seealso>
	Public Sub SetSalesRepresantativeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.SalesRepresantativeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.SalesRepresantative" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.SalesRepresantative"></seealso>
	Public Sub SetSalesRepresantativeFieldValue(ByVal val As String)
		' The string is wrapped and stored as text. Nothing here checks that it matches an
		' existing representative.
		Me.SetValue(New ColumnValue(val), TableUtils.SalesRepresantativeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.SupportRepresantative" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.SupportRepresantative"></seealso>
    Public Function GetSupportRepresantativeValue() As ColumnValue
        ' Returns the raw ColumnValue for SupportRepresantative.
        Return Me.GetValue(TableUtils.SupportRepresantativeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.SupportRepresantative" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.SupportRepresantative"></seealso>
	Public Function GetSupportRepresantativeFieldValue() As String 
		' Text comes back through ToString, the same as the SupportRepresantative property getter.
		Return (Me.GetValue(TableUtils.SupportRepresantativeColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.SupportRepresantative" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.SupportRepresantative"></seealso>
	Public Sub SetSupportRepresantativeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.SupportRepresantativeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.SupportRepresantative" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.SupportRepresantative"></seealso>
	Public Sub SetSupportRepresantativeFieldValue(ByVal val As String)
		' The text is stored as given, in the same way as SalesRepresantative.
		Me.SetValue(New ColumnValue(val), TableUtils.SupportRepresantativeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CustomerType" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerType"></seealso>
    Public Function GetCustomerTypeValue() As ColumnValue
        ' Returns the raw ColumnValue for CustomerType.
        Return Me.GetValue(TableUtils.CustomerTypeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.CustomerType" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerType"></seealso>
	Public Function GetCustomerTypeFieldValue() As String 
		' CustomerType is read as text. No set of allowed values is enforced in this class.
		Return (Me.GetValue(TableUtils.CustomerTypeColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerType" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerType"></seealso>
	Public Sub SetCustomerTypeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CustomerTypeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerType" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerType"></seealso>
	Public Sub SetCustomerTypeFieldValue(ByVal val As String)
		' Any string is accepted and wrapped as given, since this class has no list of valid
		' types.
		Me.SetValue(New ColumnValue(val), TableUtils.CustomerTypeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.WebPassword" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.WebPassword"></seealso>
    Public Function GetWebPasswordValue() As ColumnValue
        ' Returns the raw ColumnValue for WebPassword.
        Return Me.GetValue(TableUtils.WebPasswordColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.WebPassword" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.WebPassword"></seealso>
	Public Function GetWebPasswordFieldValue() As String 
		' Returns the stored text through ToString, exactly as the record holds it.
		Return (Me.GetValue(TableUtils.WebPasswordColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.WebPassword" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.WebPassword"></seealso>
	Public Sub SetWebPasswordFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.WebPasswordColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.WebPassword" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.WebPassword"></seealso>
	Public Sub SetWebPasswordFieldValue(ByVal val As String)
		' The string is wrapped and stored as given. This class applies no transformation on the
		' way in or out.
		Me.SetValue(New ColumnValue(val), TableUtils.WebPasswordColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.Explanations" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.Explanations"></seealso>
    Public Function GetExplanationsValue() As ColumnValue
        ' Returns the raw ColumnValue for Explanations.
        Return Me.GetValue(TableUtils.ExplanationsColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.Explanations" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Explanations"></seealso>
	Public Function GetExplanationsFieldValue() As String 
		Return (Me.GetValue(TableUtils.ExplanationsColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Explanations" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.Explanations"></seealso>
	Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ExplanationsColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Explanations" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Explanations"></seealso>
	Public Sub SetExplanationsFieldValue(ByVal val As String)
		' Explanations are stored as given, with no length check in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CustomerSince" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerSince"></seealso>
    Public Function GetCustomerSinceValue() As ColumnValue
        ' Returns the raw ColumnValue for CustomerSince, before any conversion to Date.
        Return Me.GetValue(TableUtils.CustomerSinceColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (DateTime)this.GetDateTime(<see cref="CustomerTable.CustomerSince" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerSince"></seealso>
	Public Function GetCustomerSinceFieldValue() As Date 
		' In VB, Date and System.DateTime are the same type. This getter, the DateTime setter
		' overload and the CustomerSince property therefore all exchange the same value.
		Return (Me.GetValue(TableUtils.CustomerSinceColumn).ToDateTime())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerSince" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CustomerSince"></seealso>
	Public Sub SetCustomerSinceFieldValue(ByVal val As ColumnValue)
		' The ColumnValue is stored without checking that it holds a date.
		Me.SetValue(val, TableUtils.CustomerSinceColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerSince" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerSince"></seealso>
	Public Sub SetCustomerSinceFieldValue(ByVal val As String)
		' CustomerSince is a date column, so this overload passes the raw text and the column to
		' SetString. Reading the date out of the string is left to the base record; nothing here
		' parses or checks it.
		Me.SetString(val, TableUtils.CustomerSinceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CustomerSince" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CustomerSince"></seealso>
	Public Sub SetCustomerSinceFieldValue(ByVal val As System.DateTime)
		' System.DateTime here is the same type as the Date returned by
		' GetCustomerSinceFieldValue, so a value read there can be passed back here unchanged.
		Me.SetValue(New ColumnValue(val), TableUtils.CustomerSinceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.Currency" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.Currency"></seealso>
    Public Function GetCurrencyValue() As ColumnValue
        ' Returns the raw ColumnValue for Currency.
        Return Me.GetValue(TableUtils.CurrencyColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.Currency" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Currency"></seealso>
	Public Function GetCurrencyFieldValue() As String 
		' Currency is read as text. No code list is checked here.
		Return (Me.GetValue(TableUtils.CurrencyColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Currency" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.Currency"></seealso>
	Public Sub SetCurrencyFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CurrencyColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Currency" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Currency"></seealso>
	Public Sub SetCurrencyFieldValue(ByVal val As String)
		' The currency string is wrapped as given. Amount fields such as CreditLimit are stored
		' separately and are not converted when this changes.
		Me.SetValue(New ColumnValue(val), TableUtils.CurrencyColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.Picture" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.Picture"></seealso>
    Public Function GetPictureValue() As ColumnValue
        ' Returns the raw ColumnValue for Picture, before any conversion to a byte array.
        Return Me.GetValue(TableUtils.PictureColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (byte[])this.GetBinary(<see cref="CustomerTable.Picture" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Picture"></seealso>
	Public Function GetPictureFieldValue() As Byte() 
		' Converts with ToBinary. The result is Byte(), unlike the text and number fields.
		Return (Me.GetValue(TableUtils.PictureColumn).ToBinary())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Picture" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.Picture"></seealso>
	Public Sub SetPictureFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.PictureColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Picture" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Picture"></seealso>
	Public Sub SetPictureFieldValue(ByVal val As String)
		' Picture is read back as Byte() through ToBinary, but this text overload passes the
		' string to SetString with the column. How text becomes binary is decided by the base
		' record. Code that already holds bytes should call the Byte() overload instead.
		Me.SetString(val, TableUtils.PictureColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.Picture" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.Picture"></seealso>
	Public Sub SetPictureFieldValue(ByVal val As Byte())
		' The byte array is wrapped in a ColumnValue as given. An empty array is not turned into
		' Nothing here.
		Me.SetValue(New ColumnValue(val), TableUtils.PictureColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.ABN" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.ABN"></seealso>
    Public Function GetABNValue() As ColumnValue
        ' Returns the raw ColumnValue for ABN.
        Return Me.GetValue(TableUtils.ABNColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.ABN" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.ABN"></seealso>
	Public Function GetABNFieldValue() As String 
		' ABN is read as text, so leading zeros or spaces are kept as stored.
		Return (Me.GetValue(TableUtils.ABNColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.ABN" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.ABN"></seealso>
	Public Sub SetABNFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ABNColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.ABN" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.ABN"></seealso>
	Public Sub SetABNFieldValue(ByVal val As String)
		' The ABN is wrapped as text without any format or checksum check in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.ABNColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.ABNBranch" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.ABNBranch"></seealso>
    Public Function GetABNBranchValue() As ColumnValue
        ' Returns the raw ColumnValue for ABNBranch.
        Return Me.GetValue(TableUtils.ABNBranchColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.ABNBranch" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.ABNBranch"></seealso>
	Public Function GetABNBranchFieldValue() As String 
		Return (Me.GetValue(TableUtils.ABNBranchColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.ABNBranch" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.ABNBranch"></seealso>
	Public Sub SetABNBranchFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ABNBranchColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.ABNBranch" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.ABNBranch"></seealso>
	Public Sub SetABNBranchFieldValue(ByVal val As String)
		' ABNBranch is stored as text, separately from ABN. Changing one leaves the other as it
		' was.
		Me.SetValue(New ColumnValue(val), TableUtils.ABNBranchColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
    Public Function GetGLIncomeAccountIDValue() As ColumnValue
        ' Returns the raw ColumnValue for GLIncomeAccountID.
        Return Me.GetValue(TableUtils.GLIncomeAccountIDColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (int)this.GetInt32(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Function GetGLIncomeAccountIDFieldValue() As Integer 
		' Reads the field as Integer through ToInt32, in the same way as the other ID columns.
		Return (Me.GetValue(TableUtils.GLIncomeAccountIDColumn).ToInt32())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As String)
		' GLIncomeAccountID takes text through SetString so the base record converts it to the
		' column's type. A string with a fraction or letters is not rejected here.
		Me.SetString(val, TableUtils.GLIncomeAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Double)
		' The Double is wrapped unchanged, and any fraction stays in the stored value until it is
		' read as Integer.
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.GLIncomeAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.GLIncomeAccountID"></seealso>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Long)
		' A Long is stored without a range check. The GLIncomeAccountID property only accepts
		' Integer.
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
    Public Function GetTermsIDValue() As ColumnValue
        ' Returns the raw ColumnValue for TermsID.
        Return Me.GetValue(TableUtils.TermsIDColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (int)this.GetInt32(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Function GetTermsIDFieldValue() As Integer 
		' TermsID is read through ToInt32. Nothing here checks that the value refers to existing
		' terms.
		Return (Me.GetValue(TableUtils.TermsIDColumn).ToInt32())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Sub SetTermsIDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.TermsIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Sub SetTermsIDFieldValue(ByVal val As String)
		' As with the other Integer columns, TermsID text goes to SetString with the column, and
		' the base record does the conversion.
		Me.SetString(val, TableUtils.TermsIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Sub SetTermsIDFieldValue(ByVal val As Double)
		' The Double is wrapped exactly as passed. Conversion to Integer happens only when the
		' field is read.
		Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Sub SetTermsIDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TermsID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TermsID"></seealso>
	Public Sub SetTermsIDFieldValue(ByVal val As Long)
		' The Long goes in as given. Values outside Integer range are not rejected here.
		Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
    Public Function GetBankAccountIDValue() As ColumnValue
        ' Returns the raw ColumnValue for BankAccountID.
        Return Me.GetValue(TableUtils.BankAccountIDColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (int)this.GetInt32(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Function GetBankAccountIDFieldValue() As Integer 
		' BankAccountID is read as Integer through ToInt32.
		Return (Me.GetValue(TableUtils.BankAccountIDColumn).ToInt32())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Sub SetBankAccountIDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.BankAccountIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Sub SetBankAccountIDFieldValue(ByVal val As String)
		' BankAccountID text is handed to SetString. Only the Integer, Long, Double and Decimal
		' overloads wrap a typed value here.
		Me.SetString(val, TableUtils.BankAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Sub SetBankAccountIDFieldValue(ByVal val As Double)
		' The Double is stored unchanged, without rounding.
		Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Sub SetBankAccountIDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.BankAccountID" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.BankAccountID"></seealso>
	Public Sub SetBankAccountIDFieldValue(ByVal val As Long)
		' The Long is stored without narrowing to Integer.
		Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.TaxCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.TaxCode"></seealso>
    Public Function GetTaxCodeValue() As ColumnValue
        ' Returns the raw ColumnValue for TaxCode.
        Return Me.GetValue(TableUtils.TaxCodeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (string)this.GetString(<see cref="CustomerTable.TaxCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TaxCode"></seealso>
	Public Function GetTaxCodeFieldValue() As String 
		Return (Me.GetValue(TableUtils.TaxCodeColumn).ToString())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TaxCode" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.TaxCode"></seealso>
	Public Sub SetTaxCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.TaxCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TaxCode" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TaxCode"></seealso>
	Public Sub SetTaxCodeFieldValue(ByVal val As String)
		' TaxCode is stored as text. Whether it is applied depends on UseCustomerTaxCode, a
		' separate field that this setter does not change.
		Me.SetValue(New ColumnValue(val), TableUtils.TaxCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.UseCustomerTaxCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.UseCustomerTaxCode"></seealso>
    Public Function GetUseCustomerTaxCodeValue() As ColumnValue
        ' Returns the raw ColumnValue for UseCustomerTaxCode.
        Return Me.GetValue(TableUtils.UseCustomerTaxCodeColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (bool)this.GetBoolean(<see cref="CustomerTable.UseCustomerTaxCode" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.UseCustomerTaxCode"></seealso>
	Public Function GetUseCustomerTaxCodeFieldValue() As Boolean 
		' Reads the flag through ToBoolean. Setting it does not change TaxCode.
		Return (Me.GetValue(TableUtils.UseCustomerTaxCodeColumn).ToBoolean())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.UseCustomerTaxCode" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.UseCustomerTaxCode"></seealso>
	Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.UseCustomerTaxCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.UseCustomerTaxCode" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.UseCustomerTaxCode"></seealso>
	Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As String)
		' UseCustomerTaxCode is read back as Boolean, but this overload hands the raw text to
		' SetString. Which strings count as true or false is up to the base record, not this
		' class.
		Me.SetString(val, TableUtils.UseCustomerTaxCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.UseCustomerTaxCode" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.UseCustomerTaxCode"></seealso>
	Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As Boolean)
		' A real Boolean is wrapped directly, so no text parsing takes place, unlike the String
		' overload above.
		Me.SetValue(New ColumnValue(val), TableUtils.UseCustomerTaxCodeColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
    Public Function GetCreditLimitValue() As ColumnValue
        ' Returns the raw ColumnValue for CreditLimit.
        Return Me.GetValue(TableUtils.CreditLimitColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (double)this.GetDouble(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Function GetCreditLimitFieldValue() As Double 
		' The getter always returns Double, whichever overload stored the value. For example,
		' Decimal 19.99 passed to SetCreditLimitFieldValue(Decimal) reads back as the Double
		' nearest to 19.99, not the exact decimal.
		Return (Me.GetValue(TableUtils.CreditLimitColumn).ToDouble())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Sub SetCreditLimitFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CreditLimitColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Sub SetCreditLimitFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.CreditLimitColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Sub SetCreditLimitFieldValue(ByVal val As Double)
		' The Double is stored as given. Negative limits are not rejected in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Sub SetCreditLimitFieldValue(ByVal val As Decimal)
		' The Decimal keeps its exact digits when it is wrapped, but every reader of CreditLimit
		' in this class converts to Double. Exactness is lost on the way out, not on the way in.
		Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CreditLimit" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CreditLimit"></seealso>
	Public Sub SetCreditLimitFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
    Public Function GetCurrentBalanceValue() As ColumnValue
        ' Returns the raw ColumnValue for CurrentBalance.
        Return Me.GetValue(TableUtils.CurrentBalanceColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (double)this.GetDouble(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Function GetCurrentBalanceFieldValue() As Double 
		Return (Me.GetValue(TableUtils.CurrentBalanceColumn).ToDouble())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Sub SetCurrentBalanceFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CurrentBalanceColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Sub SetCurrentBalanceFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.CurrentBalanceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Sub SetCurrentBalanceFieldValue(ByVal val As Double)
		' The balance is stored as given. This class does not recompute it from sales or payments.
		Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Sub SetCurrentBalanceFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.CurrentBalance" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.CurrentBalance"></seealso>
	Public Sub SetCurrentBalanceFieldValue(ByVal val As Long)
		' The Long is wrapped and is read back as Double.
		Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
    Public Function GetTotalDepositsValue() As ColumnValue
        ' Returns the raw ColumnValue for TotalDeposits.
        Return Me.GetValue(TableUtils.TotalDepositsColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (double)this.GetDouble(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Function GetTotalDepositsFieldValue() As Double 
		' TotalDeposits is read as Double like the other amounts. Totalling many deposits read
		' this way builds up rounding error, so round the result to the currency's places.
		Return (Me.GetValue(TableUtils.TotalDepositsColumn).ToDouble())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Sub SetTotalDepositsFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.TotalDepositsColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Sub SetTotalDepositsFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.TotalDepositsColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Sub SetTotalDepositsFieldValue(ByVal val As Double)
		' The value is stored as given, and nothing here updates CurrentBalance to match.
		Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Sub SetTotalDepositsFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.TotalDeposits" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.TotalDeposits"></seealso>
	Public Sub SetTotalDepositsFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.LastSaleDate" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.LastSaleDate"></seealso>
    Public Function GetLastSaleDateValue() As ColumnValue
        ' Returns the raw ColumnValue for LastSaleDate.
        Return Me.GetValue(TableUtils.LastSaleDateColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (DateTime)this.GetDateTime(<see cref="CustomerTable.LastSaleDate" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastSaleDate"></seealso>
	Public Function GetLastSaleDateFieldValue() As Date 
		' Reads LastSaleDate as Date through ToDateTime.
		Return (Me.GetValue(TableUtils.LastSaleDateColumn).ToDateTime())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastSaleDate" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.LastSaleDate"></seealso>
	Public Sub SetLastSaleDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.LastSaleDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastSaleDate" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastSaleDate"></seealso>
	Public Sub SetLastSaleDateFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.LastSaleDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastSaleDate" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastSaleDate"></seealso>
	Public Sub SetLastSaleDateFieldValue(ByVal val As System.DateTime)
		' The date is stored as given. This class never sets it when a sale is recorded.
		Me.SetValue(New ColumnValue(val), TableUtils.LastSaleDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.LastPaymentDate" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.LastPaymentDate"></seealso>
    Public Function GetLastPaymentDateValue() As ColumnValue
        ' Returns the raw ColumnValue for LastPaymentDate.
        Return Me.GetValue(TableUtils.LastPaymentDateColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (DateTime)this.GetDateTime(<see cref="CustomerTable.LastPaymentDate" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastPaymentDate"></seealso>
	Public Function GetLastPaymentDateFieldValue() As Date 
		Return (Me.GetValue(TableUtils.LastPaymentDateColumn).ToDateTime())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastPaymentDate" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.LastPaymentDate"></seealso>
	Public Sub SetLastPaymentDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.LastPaymentDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastPaymentDate" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastPaymentDate"></seealso>
	Public Sub SetLastPaymentDateFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.LastPaymentDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.LastPaymentDate" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.LastPaymentDate"></seealso>
	Public Sub SetLastPaymentDateFieldValue(ByVal val As System.DateTime)
		' The date is stored as passed, and nothing here compares it with LastSaleDate.
		Me.SetValue(New ColumnValue(val), TableUtils.LastPaymentDateColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (<see cref="ColumnValue"></see>)this.GetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
    Public Function GetHighestInvoiceAmountValue() As ColumnValue
        ' Returns the raw ColumnValue for HighestInvoiceAmount.
        Return Me.GetValue(TableUtils.HighestInvoiceAmountColumn)
    End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: return (double)this.GetDouble(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Function GetHighestInvoiceAmountFieldValue() As Double 
		' HighestInvoiceAmount comes back as Double. A later comparison against a new invoice
		' total should round both sides first, or two equal amounts may compare as unequal.
		Return (Me.GetValue(TableUtils.HighestInvoiceAmountColumn).ToDouble())
	End Function
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>, val, false)
	''' </remarks>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.HighestInvoiceAmountColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.HighestInvoiceAmountColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Double)
		' The Double is stored as given. This setter does not check that it is higher than the
		' stored amount.
		Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
	End Sub
	
	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated field.
	''' </summary>
	''' <remarks>
	''' It's implementation is equivalent to: this.SetValue(<see cref="CustomerTable.HighestInvoiceAmount" />.<see cref="BaseColumn.Name">Name</see>, new <see cref="ColumnValue"></see>(val), false)
	''' </remarks>	
	''' <seealso cref="ColumnValue"></seealso>
	''' <seealso cref="CustomerTable.HighestInvoiceAmount"></seealso>
	Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
	End Sub
	
#End Region
	
#Region"Convenience methods to get/set values of fields"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCustomerCodeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.CustomerCode);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.CustomerCode);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCustomerCodeFieldValue"></seealso>	
	''' <seealso cref="SetCustomerCodeFieldValue"></seealso>
	''' <seealso cref="GetCustomerCodeValue"></seealso>
    Public Property CustomerCode As String 
		Get
			' The property and GetCustomerCodeFieldValue read the same column through the same
			' ToString call, so they always return the same text.
			Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
		End Get
		Set(ByVal value As String)
			' This takes the same path as SetCustomerCodeFieldValue(String): wrap the value in a
			' ColumnValue, then call SetValue with the column. Either form stores the same result.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CustomerCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCustomerTitleFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.CustomerTitle);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.CustomerTitle);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCustomerTitleFieldValue"></seealso>	
	''' <seealso cref="SetCustomerTitleFieldValue"></seealso>
	''' <seealso cref="GetCustomerTitleValue"></seealso>
    Public Property CustomerTitle As String 
		Get
			Return Me.GetValue(TableUtils.CustomerTitleColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CustomerTitleColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCategoryIDFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (int)this.GetInt32(TableUtils.CategoryID);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetInt32(value, TableUtils.CategoryID);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCategoryIDFieldValue"></seealso>	
	''' <seealso cref="SetCategoryIDFieldValue"></seealso>
	''' <seealso cref="GetCategoryIDValue"></seealso>
    Public Property CategoryID As Integer 
		Get
			Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
		End Get
		Set(ByVal value As Integer)
			' This setter takes Integer. Unlike the Long, Double and Decimal overloads of
			' SetCategoryIDFieldValue, it can only store a value inside Integer range.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CategoryIDColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetSalesRepresantativeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.SalesRepresantative);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.SalesRepresantative);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetSalesRepresantativeFieldValue"></seealso>	
	''' <seealso cref="SetSalesRepresantativeFieldValue"></seealso>
	''' <seealso cref="GetSalesRepresantativeValue"></seealso>
    Public Property SalesRepresantative As String 
		Get
			Return Me.GetValue(TableUtils.SalesRepresantativeColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.SalesRepresantativeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetSupportRepresantativeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.SupportRepresantative);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.SupportRepresantative);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetSupportRepresantativeFieldValue"></seealso>	
	''' <seealso cref="SetSupportRepresantativeFieldValue"></seealso>
	''' <seealso cref="GetSupportRepresantativeValue"></seealso>
    Public Property SupportRepresantative As String 
		Get
			Return Me.GetValue(TableUtils.SupportRepresantativeColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.SupportRepresantativeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCustomerTypeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.CustomerType);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.CustomerType);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCustomerTypeFieldValue"></seealso>	
	''' <seealso cref="SetCustomerTypeFieldValue"></seealso>
	''' <seealso cref="GetCustomerTypeValue"></seealso>
    Public Property CustomerType As String 
		Get
			Return Me.GetValue(TableUtils.CustomerTypeColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CustomerTypeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetWebPasswordFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.WebPassword);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.WebPassword);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetWebPasswordFieldValue"></seealso>	
	''' <seealso cref="SetWebPasswordFieldValue"></seealso>
	''' <seealso cref="GetWebPasswordValue"></seealso>
    Public Property WebPassword As String 
		Get
			Return Me.GetValue(TableUtils.WebPasswordColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.WebPasswordColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetExplanationsFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.Explanations);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.Explanations);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetExplanationsFieldValue"></seealso>	
	''' <seealso cref="SetExplanationsFieldValue"></seealso>
	''' <seealso cref="GetExplanationsValue"></seealso>
    Public Property Explanations As String 
		Get
			Return Me.GetValue(TableUtils.ExplanationsColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.ExplanationsColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCustomerSinceFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (DateTime)this.GetDateTime(TableUtils.CustomerSince);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDateTime(value, TableUtils.CustomerSince);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCustomerSinceFieldValue"></seealso>	
	''' <seealso cref="SetCustomerSinceFieldValue"></seealso>
	''' <seealso cref="GetCustomerSinceValue"></seealso>
    Public Property CustomerSince As Date 
		Get
			Return Me.GetValue(TableUtils.CustomerSinceColumn).ToDateTime()
		End Get
		Set(ByVal value As Date)
			' Date is System.DateTime, so this matches SetCustomerSinceFieldValue(DateTime)
			' exactly.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CustomerSinceColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCurrencyFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.Currency);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.Currency);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCurrencyFieldValue"></seealso>	
	''' <seealso cref="SetCurrencyFieldValue"></seealso>
	''' <seealso cref="GetCurrencyValue"></seealso>
    Public Property Currency As String 
		Get
			Return Me.GetValue(TableUtils.CurrencyColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CurrencyColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetPictureFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (byte[])this.GetBinary(TableUtils.Picture);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.Picture);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetPictureFieldValue"></seealso>	
	''' <seealso cref="SetPictureFieldValue"></seealso>
	''' <seealso cref="GetPictureValue"></seealso>
    Public Property Picture As Byte() 
		Get
			Return Me.GetValue(TableUtils.PictureColumn).ToBinary()
		End Get
		Set(ByVal value As Byte())
			' The array is wrapped in a ColumnValue and stored. Unlike
			' SetPictureFieldValue(String), this takes no text path.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.PictureColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetABNFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.ABN);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.ABN);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetABNFieldValue"></seealso>	
	''' <seealso cref="SetABNFieldValue"></seealso>
	''' <seealso cref="GetABNValue"></seealso>
    Public Property ABN As String 
		Get
			Return Me.GetValue(TableUtils.ABNColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.ABNColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetABNBranchFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.ABNBranch);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.ABNBranch);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetABNBranchFieldValue"></seealso>	
	''' <seealso cref="SetABNBranchFieldValue"></seealso>
	''' <seealso cref="GetABNBranchValue"></seealso>
    Public Property ABNBranch As String 
		Get
			Return Me.GetValue(TableUtils.ABNBranchColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.ABNBranchColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetGLIncomeAccountIDFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (int)this.GetInt32(TableUtils.GLIncomeAccountID);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetInt32(value, TableUtils.GLIncomeAccountID);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetGLIncomeAccountIDFieldValue"></seealso>	
	''' <seealso cref="SetGLIncomeAccountIDFieldValue"></seealso>
	''' <seealso cref="GetGLIncomeAccountIDValue"></seealso>
    Public Property GLIncomeAccountID As Integer 
		Get
			Return Me.GetValue(TableUtils.GLIncomeAccountIDColumn).ToInt32()
		End Get
		Set(ByVal value As Integer)
			' Takes Integer, so values outside Integer range can only arrive through the Long,
			' Double or Decimal overloads.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.GLIncomeAccountIDColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetTermsIDFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (int)this.GetInt32(TableUtils.TermsID);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetInt32(value, TableUtils.TermsID);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetTermsIDFieldValue"></seealso>	
	''' <seealso cref="SetTermsIDFieldValue"></seealso>
	''' <seealso cref="GetTermsIDValue"></seealso>
    Public Property TermsID As Integer 
		Get
			Return Me.GetValue(TableUtils.TermsIDColumn).ToInt32()
		End Get
		Set(ByVal value As Integer)
			' Integer setter, the same path as SetTermsIDFieldValue with a ColumnValue.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.TermsIDColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetBankAccountIDFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (int)this.GetInt32(TableUtils.BankAccountID);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetInt32(value, TableUtils.BankAccountID);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetBankAccountIDFieldValue"></seealso>	
	''' <seealso cref="SetBankAccountIDFieldValue"></seealso>
	''' <seealso cref="GetBankAccountIDValue"></seealso>
    Public Property BankAccountID As Integer 
		Get
			Return Me.GetValue(TableUtils.BankAccountIDColumn).ToInt32()
		End Get
		Set(ByVal value As Integer)
			' Integer setter. Unlike the String overload it does no text parsing.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.BankAccountIDColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetTaxCodeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (string)this.GetString(TableUtils.TaxCode);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetString(value, TableUtils.TaxCode);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetTaxCodeFieldValue"></seealso>	
	''' <seealso cref="SetTaxCodeFieldValue"></seealso>
	''' <seealso cref="GetTaxCodeValue"></seealso>
    Public Property TaxCode As String 
		Get
			Return Me.GetValue(TableUtils.TaxCodeColumn).ToString()
		End Get
		Set(ByVal value As String)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.TaxCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetUseCustomerTaxCodeFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (bool)this.GetBoolean(TableUtils.UseCustomerTaxCode);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetBoolean(value, TableUtils.UseCustomerTaxCode);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetUseCustomerTaxCodeFieldValue"></seealso>	
	''' <seealso cref="SetUseCustomerTaxCodeFieldValue"></seealso>
	''' <seealso cref="GetUseCustomerTaxCodeValue"></seealso>
    Public Property UseCustomerTaxCode As Boolean 
		Get
			Return Me.GetValue(TableUtils.UseCustomerTaxCodeColumn).ToBoolean()
		End Get
		Set(ByVal value As Boolean)
			' A Boolean is wrapped directly, so this avoids the text conversion that
			' SetUseCustomerTaxCodeFieldValue(String) leaves to SetString.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.UseCustomerTaxCodeColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCreditLimitFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (double)this.GetDouble(TableUtils.CreditLimit);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDouble(value, TableUtils.CreditLimit);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCreditLimitFieldValue"></seealso>	
	''' <seealso cref="SetCreditLimitFieldValue"></seealso>
	''' <seealso cref="GetCreditLimitValue"></seealso>
    Public Property CreditLimit As Double 
		Get
			Return Me.GetValue(TableUtils.CreditLimitColumn).ToDouble()
		End Get
		Set(ByVal value As Double)
			' A Double is wrapped directly. Decimal precision is only available through
			' SetCreditLimitFieldValue(Decimal), and even then reads return Double.
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CreditLimitColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetCurrentBalanceFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (double)this.GetDouble(TableUtils.CurrentBalance);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDouble(value, TableUtils.CurrentBalance);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetCurrentBalanceFieldValue"></seealso>	
	''' <seealso cref="SetCurrentBalanceFieldValue"></seealso>
	''' <seealso cref="GetCurrentBalanceValue"></seealso>
    Public Property CurrentBalance As Double 
		Get
			' Double cannot hold most cent amounts exactly: in Double, 0.1 + 0.2 gives
			' 0.30000000000000004. Round before comparing or adding balances read through this
			' property.
			Return Me.GetValue(TableUtils.CurrentBalanceColumn).ToDouble()
		End Get
		Set(ByVal value As Double)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.CurrentBalanceColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetTotalDepositsFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (double)this.GetDouble(TableUtils.TotalDeposits);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDouble(value, TableUtils.TotalDeposits);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetTotalDepositsFieldValue"></seealso>	
	''' <seealso cref="SetTotalDepositsFieldValue"></seealso>
	''' <seealso cref="GetTotalDepositsValue"></seealso>
    Public Property TotalDeposits As Double 
		Get
			Return Me.GetValue(TableUtils.TotalDepositsColumn).ToDouble()
		End Get
		Set(ByVal value As Double)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.TotalDepositsColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetLastSaleDateFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (DateTime)this.GetDateTime(TableUtils.LastSaleDate);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDateTime(value, TableUtils.LastSaleDate);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetLastSaleDateFieldValue"></seealso>	
	''' <seealso cref="SetLastSaleDateFieldValue"></seealso>
	''' <seealso cref="GetLastSaleDateValue"></seealso>
    Public Property LastSaleDate As Date 
		Get
			Return Me.GetValue(TableUtils.LastSaleDateColumn).ToDateTime()
		End Get
		Set(ByVal value As Date)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.LastSaleDateColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetLastPaymentDateFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (DateTime)this.GetDateTime(TableUtils.LastPaymentDate);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDateTime(value, TableUtils.LastPaymentDate);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetLastPaymentDateFieldValue"></seealso>	
	''' <seealso cref="SetLastPaymentDateFieldValue"></seealso>
	''' <seealso cref="GetLastPaymentDateValue"></seealso>
    Public Property LastPaymentDate As Date 
		Get
			Return Me.GetValue(TableUtils.LastPaymentDateColumn).ToDateTime()
		End Get
		Set(ByVal value As Date)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.LastPaymentDateColumn)
		End Set
	End Property
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' </summary>
	''' <remarks><seealso cref="GetHighestInvoiceAmountFieldValue"></seealso></remarks>
	''' <remarks>
	''' It's implementation is equivalent to :
	''' <code>
	''' 	get
	''' 	{
	''' 				return (double)this.GetDouble(TableUtils.HighestInvoiceAmount);
	''' 	}
	''' 	set
	''' 	{
	''' 			this.SetDouble(value, TableUtils.HighestInvoiceAmount);
	''' 	}
	''' </code>
	''' </remarks>
	''' <seealso cref="CustomerRecord.GetHighestInvoiceAmountFieldValue"></seealso>	
	''' <seealso cref="SetHighestInvoiceAmountFieldValue"></seealso>
	''' <seealso cref="GetHighestInvoiceAmountValue"></seealso>
    Public Property HighestInvoiceAmount As Double 
		Get
			Return Me.GetValue(TableUtils.HighestInvoiceAmountColumn).ToDouble()
		End Get
		Set(ByVal value As Double)
			Dim c As ColumnValue = New ColumnValue(value)
			Me.SetValue(c, TableUtils.HighestInvoiceAmountColumn)
		End Set
	End Property
	
#End Region	

End Class
End Namespace
