#Region "Imports statements"

Option Strict On
Imports System
Imports System.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Site

Imports ZenvoVo.Business

#End Region


Namespace Business



''' <summary>
''' The generated superclass for the <see cref="RecruitingWebSecurityRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use <see cref="RecruitingWebSecurityTable.GetRecord(string, bool)"></see> or one 
''' of its sibling methods.
''' </remarks>
''' <seealso cref="RecruitingWebSecurityTable"></seealso>
''' <seealso cref="RecruitingWebSecurityRecord"></seealso>

Public Class BaseRecruitingWebSecurityRecord
	Inherits PrimaryKeyRecord

    ''' <summary>
    ''' Both constructors bind the record to TableUtils, the shared table singleton that supplies
    ''' every column used below.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    Protected Sub New(ByVal record As PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
	End Sub

#Region "Convenience methods to get/set values of fields"


	''' <summary>
	''' Returns the raw column value without conversion; GetID0FieldValue converts it with ToInt32.
	''' </summary>
	Public Function GetID0Value() As ColumnValue
		Return Me.GetValue(TableUtils.ID0Column)
	End Function

	public Function GetID0FieldValue() As Integer
		Return (Me.GetValue(TableUtils.ID0Column).ToInt32())
	End Function

	Public Sub SetID0FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ID0Column)
	End Sub

	''' <summary>
	''' Unlike the numeric overloads, a string is passed to SetString to be converted for the column
	''' rather than wrapped in a ColumnValue.
	''' </summary>
	Public Sub SetID0FieldValue(val as String)
		Me.SetString(val, TableUtils.ID0Column)
	End Sub

	public Sub SetID0FieldValue(val As Double)
		Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	
	public Sub SetID0FieldValue(val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	
	public Sub SetID0FieldValue(val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	Public Function GetAlias0Value() As ColumnValue
		Return Me.GetValue(TableUtils.Alias0Column)
	End Function

	public Function GetAlias0FieldValue() As String
		Return (Me.GetValue(TableUtils.Alias0Column).ToString())
	End Function

	Public Sub SetAlias0FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Alias0Column)
	End Sub

	
	Public Sub SetAlias0FieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.Alias0Column)
	End Sub

	Public Function GetPasswordValue() As ColumnValue
		Return Me.GetValue(TableUtils.PasswordColumn)
	End Function

	public Function GetPasswordFieldValue() As String
		Return (Me.GetValue(TableUtils.PasswordColumn).ToString())
	End Function

	Public Sub SetPasswordFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.PasswordColumn)
	End Sub

	
	Public Sub SetPasswordFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.PasswordColumn)
	End Sub

	Public Function GetEmailValue() As ColumnValue
		Return Me.GetValue(TableUtils.EmailColumn)
	End Function

	public Function GetEmailFieldValue() As String
		Return (Me.GetValue(TableUtils.EmailColumn).ToString())
	End Function

	Public Sub SetEmailFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.EmailColumn)
	End Sub

	
	Public Sub SetEmailFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.EmailColumn)
	End Sub

#End Region


#Region "Convenience methods to get field names"

		
	
	''' <summary>
	''' Reads and writes the same column as the ID0 field methods above.
	''' </summary>
	Public Property ID0() As Integer
		Get
			Return Me.GetValue(TableUtils.ID0Column).ToInt32()
		End Get
		Set(ByVal value As Integer)
            Me.SetValue(New ColumnValue(value), TableUtils.ID0Column)
		End Set
	End Property

	
	
	''' <summary>
	''' Same column as GetAlias0FieldValue and SetAlias0FieldValue; the getter returns the value
	''' through ToString.
	''' </summary>
	Public Property Alias0() As String
		Get
			Return Me.GetValue(TableUtils.Alias0Column).ToString()
		End Get
		Set(ByVal value As String)
            Me.SetValue(New ColumnValue(value), TableUtils.Alias0Column)
		End Set
	End Property

		
	
	''' <summary>
	''' Reads and writes the same column as the Password field methods; no other handling is applied
	''' here.
	''' </summary>
	Public Property Password() As String
		Get
			Return Me.GetValue(TableUtils.PasswordColumn).ToString()
		End Get
		Set(ByVal value As String)
            Me.SetValue(New ColumnValue(value), TableUtils.PasswordColumn)
		End Set
	End Property

		
	
	Public Property Email() As String
		Get
			Return Me.GetValue(TableUtils.EmailColumn).ToString()
		End Get
		Set(ByVal value As String)
            Me.SetValue(New ColumnValue(value), TableUtils.EmailColumn)
		End Set
	End Property

#End Region


#Region "Convenience methods to get the Related Records"

#End Region


    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's table's ID column 
    ''' without having first to get an instance of the table, and it can be used whenever you have an 
    ''' instance of the record.
    ''' </summary>
    ''' <seealso cref="RecruitingWebSecurityTable.TableUtils"></seealso>

    Public Shared ReadOnly TableUtils As RecruitingWebSecurityTable = RecruitingWebSecurityTable.Instance

End Class

End Namespace
