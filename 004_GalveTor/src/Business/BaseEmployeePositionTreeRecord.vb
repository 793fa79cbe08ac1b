' Typed access to one row of the employee position tree table: each accessor calls the inherited
' GetValue, SetValue or SetString with a column object taken from the shared TableUtils singleton.
' Each column has a Get...Value method that returns the raw ColumnValue and a Get...FieldValue
' method that converts it to a .NET type. Writable columns also have Set...FieldValue overloads,
' and the properties at the end repeat the same reads and writes. ID0 can only be read, while
' UpperID, PositionCode, PositionName and Notes can also be written.
Option Strict On
Option Explicit On

Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business

    ''' <summary>
    ''' The generated superclass for the <see cref="EmployeePositionTreeRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use the methods of the <see cref="EmployeePositionTreeTable"></see> class.
    ''' </remarks>
    ''' <seealso cref="EmployeePositionTreeTable"></seealso>
    ''' <seealso cref="EmployeePositionTreeRecord"></seealso>

    Public Class BaseEmployeePositionTreeRecord
        Inherits PrimaryKeyRecord
    
        ''' <summary>
        ''' Table singleton shared by every record of this class; the constructors hand it to the
        ''' base class, and every accessor below looks its column up on it.
        ''' </summary>
        Public Shared ReadOnly TableUtils As EmployeePositionTreeTable = EmployeePositionTreeTable.Instance

    
        ''' <summary>
        ''' Protected, so only a derived class such as EmployeePositionTreeRecord can create a
        ''' record; this one assigns no column values.
        ''' </summary>
        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub

        ''' <summary>
        ''' Builds the record from an existing PrimaryKeyRecord, paired with the same table
        ''' singleton.
        ''' </summary>
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)
        End Sub

        
        ''' <summary>
        ''' Returns the stored ColumnValue without conversion; GetID0FieldValue and the ID0 property
        ''' read the same column as an Int32.
        ''' </summary>
        Public Function GetID0Value() As ColumnValue

            Return GetValue(TableUtils.ID0Column)
        End Function
    
        Public Function GetID0FieldValue() As Int32

            Return GetValue(TableUtils.ID0Column).ToInt32
        End Function
    
        Public Function GetUpperIDValue() As ColumnValue

            Return GetValue(TableUtils.UpperIDColumn)
        End Function
    
        ''' <summary>
        ''' UpperID is read as Int16 while ID0 is Int32, so a stored value outside -32768 to 32767
        ''' cannot be represented by this getter or by the UpperID property.
        ''' </summary>
        Public Function GetUpperIDFieldValue() As Int16

            Return GetValue(TableUtils.UpperIDColumn).ToInt16
        End Function
    
        Public Sub SetUpperIDFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.UpperIDColumn)
        End Sub
    
        ''' <summary>
        ''' Text input goes to the base SetString instead of being wrapped in a ColumnValue, unlike
        ''' the String overloads of the text columns below.
        ''' </summary>
        Public Sub SetUpperIDFieldValue(ByVal val As String)

            Me.SetString(val, TableUtils.UpperIDColumn)
        End Sub
    
        
        Public Sub SetUpperIDFieldValue(ByVal val As Double)

            Me.SetValue(New ColumnValue(val), TableUtils.UpperIDColumn)
        End Sub
        
        Public Sub SetUpperIDFieldValue(ByVal val As Decimal)

            Me.SetValue(New ColumnValue(val), TableUtils.UpperIDColumn)
        End Sub
        
        ''' <summary>
        ''' The Double, Decimal and Long overloads wrap the argument unchanged with no range check,
        ''' so a Long of 40000 reaches SetValue as is, even though the column is read back as Int16.
        ''' </summary>
        Public Sub SetUpperIDFieldValue(ByVal val As Long)

            Me.SetValue(New ColumnValue(val), TableUtils.UpperIDColumn)
        End Sub

        Public Function GetPositionCodeValue() As ColumnValue

            Return GetValue(TableUtils.PositionCodeColumn)
        End Function
    
        Public Function GetPositionCodeFieldValue() As String

            Return GetValue(TableUtils.PositionCodeColumn).ToString
        End Function
    
        Public Sub SetPositionCodeFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.PositionCodeColumn)
        End Sub
    
        
        Public Sub SetPositionCodeFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.PositionCodeColumn)
        End Sub
        
        Public Function GetPositionNameValue() As ColumnValue

            Return GetValue(TableUtils.PositionNameColumn)
        End Function
    
        Public Function GetPositionNameFieldValue() As String

            Return GetValue(TableUtils.PositionNameColumn).ToString
        End Function
    
        Public Sub SetPositionNameFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.PositionNameColumn)
        End Sub
    
        
        Public Sub SetPositionNameFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.PositionNameColumn)
        End Sub
        
        Public Function GetNotesValue() As ColumnValue

            Return GetValue(TableUtils.NotesColumn)
        End Function
    
        Public Function GetNotesFieldValue() As String

            Return GetValue(TableUtils.NotesColumn).ToString
        End Function
    
        Public Sub SetNotesFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.NotesColumn)
        End Sub
    
        
        Public Sub SetNotesFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
        End Sub
        

        ''' <summary>
        ''' ID0 has only a getter and there is no SetID0FieldValue, so this class offers no way to
        ''' assign it.
        ''' </summary>
        Public ReadOnly Property ID0() As Int32
            Get
                Return GetValue(TableUtils.ID0Column).ToInt32
            End Get
             
        End Property

        ''' <summary>
        ''' The setter takes an Int16, so unlike the wider SetUpperIDFieldValue overloads, the type
        ''' itself keeps the value inside the range the getter returns.
        ''' </summary>
        Public Property UpperID() As Int16
            Get
                Return GetValue(TableUtils.UpperIDColumn).ToInt16
            End Get
        
            Set (ByVal value As Int16)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.UpperIDColumn)
            End Set
        End Property

        Public Property PositionCode() As String
            Get
                Return GetValue(TableUtils.PositionCodeColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.PositionCodeColumn)
            End Set
        End Property

        Public Property PositionName() As String
            Get
                Return GetValue(TableUtils.PositionNameColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.PositionNameColumn)
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return GetValue(TableUtils.NotesColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.NotesColumn)
            End Set
        End Property


    End Class

End Namespace
