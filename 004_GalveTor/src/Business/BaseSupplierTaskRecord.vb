' Typed access to one row of the supplier task table: each accessor calls the inherited GetValue,
' SetValue or SetString with a column object taken from the shared TableUtils singleton. Every
' column has a raw ColumnValue getter and a converting getter. The six writable columns also have
' setter overloads, and the properties at the end repeat those reads and writes. TaskID has
' getters only, and both constructors are protected, so records come from derived classes such as
' SupplierTaskRecord.
Option Strict On
Option Explicit On

Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business

    ''' <summary>
    ''' The generated superclass for the <see cref="SupplierTaskRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use the methods of the <see cref="SupplierTaskTable"></see> class.
    ''' </remarks>
    ''' <seealso cref="SupplierTaskTable"></seealso>
    ''' <seealso cref="SupplierTaskRecord"></seealso>

    Public Class BaseSupplierTaskRecord
        Inherits PrimaryKeyRecord
    
        ''' <summary>
        ''' Table singleton shared by all supplier task records; the constructors pass it to the
        ''' base class, and every accessor looks its column up on it, so all reads and writes go
        ''' through the column objects it holds.
        ''' </summary>
        Public Shared ReadOnly TableUtils As SupplierTaskTable = SupplierTaskTable.Instance

    
        ''' <summary>
        ''' Protected, so only a subclass can create a record; this constructor assigns no column
        ''' values.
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
        ''' Returns the ColumnValue exactly as stored; GetSupplierCodeFieldValue and the
        ''' SupplierCode property give the String form of the same column.
        ''' </summary>
        Public Function GetSupplierCodeValue() As ColumnValue

            Return GetValue(TableUtils.SupplierCodeColumn)
        End Function
    
        Public Function GetSupplierCodeFieldValue() As String

            Return GetValue(TableUtils.SupplierCodeColumn).ToString
        End Function
    
        Public Sub SetSupplierCodeFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.SupplierCodeColumn)
        End Sub
    
        
        ''' <summary>
        ''' For text columns, a String argument is wrapped directly in a new ColumnValue, whereas
        ''' the String overload for TaskDate goes through SetString instead.
        ''' </summary>
        Public Sub SetSupplierCodeFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
        End Sub
        
        Public Function GetTaskIDValue() As ColumnValue

            Return GetValue(TableUtils.TaskIDColumn)
        End Function
    
        ''' <summary>
        ''' Converts the stored task id to Int32; there is no matching setter and the TaskID
        ''' property is read-only as well, so this class can only read the id.
        ''' </summary>
        Public Function GetTaskIDFieldValue() As Int32

            Return GetValue(TableUtils.TaskIDColumn).ToInt32
        End Function
    
        Public Function GetTaskDescriptionValue() As ColumnValue

            Return GetValue(TableUtils.TaskDescriptionColumn)
        End Function
    
        Public Function GetTaskDescriptionFieldValue() As String

            Return GetValue(TableUtils.TaskDescriptionColumn).ToString
        End Function
    
        Public Sub SetTaskDescriptionFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.TaskDescriptionColumn)
        End Sub
    
        
        Public Sub SetTaskDescriptionFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.TaskDescriptionColumn)
        End Sub
        
        Public Function GetTaskDateValue() As ColumnValue

            Return GetValue(TableUtils.TaskDateColumn)
        End Function
    
        ''' <summary>
        ''' Converts through ToDateTime; Date and DateTime are the same type in VB, so no further
        ''' conversion happens here.
        ''' </summary>
        Public Function GetTaskDateFieldValue() As Date

            Return GetValue(TableUtils.TaskDateColumn).ToDateTime
        End Function
    
        Public Sub SetTaskDateFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.TaskDateColumn)
        End Sub
    
        ''' <summary>
        ''' String input for the date column goes to the base SetString rather than being wrapped,
        ''' so any reading of the text is left to that method; the Date overload below wraps a ready
        ''' Date value instead.
        ''' </summary>
        Public Sub SetTaskDateFieldValue(ByVal val As String)

            Me.SetString(val, TableUtils.TaskDateColumn)
        End Sub
    
        ''' <summary>
        ''' A Date argument is wrapped as is, the same way the TaskDate property setter does it.
        ''' </summary>
        Public Sub SetTaskDateFieldValue(ByVal val As Date)
            Me.SetValue(New ColumnValue(val), TableUtils.TaskDateColumn)
        End Sub
        
        Public Function GetSupplierContactValue() As ColumnValue

            Return GetValue(TableUtils.SupplierContactColumn)
        End Function
    
        Public Function GetSupplierContactFieldValue() As String

            Return GetValue(TableUtils.SupplierContactColumn).ToString
        End Function
    
        Public Sub SetSupplierContactFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.SupplierContactColumn)
        End Sub
    
        
        Public Sub SetSupplierContactFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.SupplierContactColumn)
        End Sub
        
        Public Function GetPurchasingRepresentativeValue() As ColumnValue

            Return GetValue(TableUtils.PurchasingRepresentativeColumn)
        End Function
    
        Public Function GetPurchasingRepresentativeFieldValue() As String

            Return GetValue(TableUtils.PurchasingRepresentativeColumn).ToString
        End Function
    
        Public Sub SetPurchasingRepresentativeFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.PurchasingRepresentativeColumn)
        End Sub
    
        
        Public Sub SetPurchasingRepresentativeFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.PurchasingRepresentativeColumn)
        End Sub
        
        Public Function GetExplanationsValue() As ColumnValue

            Return GetValue(TableUtils.ExplanationsColumn)
        End Function
    
        Public Function GetExplanationsFieldValue() As String

            Return GetValue(TableUtils.ExplanationsColumn).ToString
        End Function
    
        Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)

            Me.SetValue(val, TableUtils.ExplanationsColumn)
        End Sub
    
        
        Public Sub SetExplanationsFieldValue(ByVal val As String)

            Me.SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
        End Sub
        

        ''' <summary>
        ''' The properties below read and write exactly the columns of the method pairs above; each
        ''' setter builds a fresh ColumnValue from its argument before calling SetValue.
        ''' </summary>
        Public Property SupplierCode() As String
            Get
                Return GetValue(TableUtils.SupplierCodeColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.SupplierCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of GetTaskIDFieldValue, with the same Int32 conversion.
        ''' </summary>
        Public ReadOnly Property TaskID() As Int32
            Get
                Return GetValue(TableUtils.TaskIDColumn).ToInt32
            End Get
             
        End Property

        Public Property TaskDescription() As String
            Get
                Return GetValue(TableUtils.TaskDescriptionColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.TaskDescriptionColumn)
            End Set
        End Property

        ''' <summary>
        ''' Both directions use the Date type, so unlike SetTaskDateFieldValue(String), no text goes
        ''' through SetString when this property is set.
        ''' </summary>
        Public Property TaskDate() As Date
            Get
                Return GetValue(TableUtils.TaskDateColumn).ToDateTime
            End Get
        
            Set (ByVal value As Date)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.TaskDateColumn)
            End Set
        End Property

        Public Property SupplierContact() As String
            Get
                Return GetValue(TableUtils.SupplierContactColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.SupplierContactColumn)
            End Set
        End Property

        Public Property PurchasingRepresentative() As String
            Get
                Return GetValue(TableUtils.PurchasingRepresentativeColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.PurchasingRepresentativeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Explanations is handled like the other text columns: it is read with ToString and
        ''' written as a wrapped ColumnValue.
        ''' </summary>
        Public Property Explanations() As String
            Get
                Return GetValue(TableUtils.ExplanationsColumn).ToString
            End Get
        
            Set (ByVal value As String)
                Dim cv As ColumnValue = New ColumnValue(value)
                SetValue(cv, TableUtils.ExplanationsColumn)
            End Set
        End Property


    End Class

End Namespace
