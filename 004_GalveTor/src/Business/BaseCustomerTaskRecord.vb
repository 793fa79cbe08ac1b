' Gives typed access to one row of the customer-task table, reading and writing its columns
' through the base PrimaryKeyRecord. Each accessor picks its column from the shared TableUtils
' object and calls MyBase.GetValue or MyBase.SetValue, so no field values are held in this class.
' Each column has a GetXValue that returns the raw ColumnValue and a GetXFieldValue that converts
' it to a .NET type, and each column except TaskID has SetXFieldValue overloads. The properties at
' the end repeat the same reads and writes. TaskID can be read here but never set.
Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' Both constructors are Protected, so records are created through a derived class rather than
    ''' with New from outside.
    ''' </summary>
    Public Class BaseCustomerTaskRecord
        Inherits PrimaryKeyRecord

        ''' <summary>
        ''' Shared, so every instance and every accessor resolves columns against the same
        ''' CustomerTaskTable.Instance object, and both constructors hand it to the base so the
        ''' record is tied to this table.
        ''' </summary>
        Public Shared ReadOnly TableUtils As CustomerTaskTable = CustomerTaskTable.Instance

#Region "Constructors"
    
        ''' <summary>
        ''' Binds a new record to TableUtils without a source record; values are then written
        ''' through the setters or properties.
        ''' </summary>
        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub        

        ''' <summary>
        ''' Passes the supplied record and TableUtils together to the base constructor.
        ''' </summary>
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)
        End Sub

#End Region

#Region "Convenience methods to get/set values of fields"
    
        ''' <summary>
        ''' Returns the ColumnValue unconverted, leaving conversion to the caller, whereas the
        ''' FieldValue form below calls ToString on it.
        ''' </summary>
        Public Function GetCustomerCodeValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.CustomerCodeColumn)
        End Function

        Public Function GetCustomerCodeFieldValue() As String
            Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Function

        ''' <summary>
        ''' The ColumnValue overload stores the caller's object, while the string overload below
        ''' first wraps val in a new ColumnValue.
        ''' </summary>
        Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.CustomerCodeColumn)
        End Sub
        
        Public Sub SetCustomerCodeFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val),TableUtils.CustomerCodeColumn)
        End Sub

        Public Function GetTaskIDValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.TaskIDColumn)
        End Function

        ''' <summary>
        ''' Converts with ToInt32; this class has no setter method or property Set block for TaskID.
        ''' </summary>
        Public Function GetTaskIDFieldValue() As Int32
            Return MyBase.GetValue(TableUtils.TaskIDColumn).ToInt32()
        End Function

        Public Function GetTaskDescriptionValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.TaskDescriptionColumn)
        End Function

        Public Function GetTaskDescriptionFieldValue() As String
            Return MyBase.GetValue(TableUtils.TaskDescriptionColumn).ToString()
        End Function

        Public Sub SetTaskDescriptionFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.TaskDescriptionColumn)
        End Sub
        
        Public Sub SetTaskDescriptionFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val),TableUtils.TaskDescriptionColumn)
        End Sub

        Public Function GetTaskDateValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.TaskDateColumn)
        End Function

        ''' <summary>
        ''' Converts with ToDateTime, mirroring the DateTime and ColumnValue setters below.
        ''' </summary>
        Public Function GetTaskDateFieldValue() As DateTime
            Return MyBase.GetValue(TableUtils.TaskDateColumn).ToDateTime
        End Function

        Public Sub SetTaskDateFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.TaskDateColumn)
        End Sub

        ''' <summary>
        ''' Unlike every other string setter in the class, this one hands the text to
        ''' MyBase.SetString instead of wrapping it in a ColumnValue, so turning the string into the
        ''' column's date value is left to the base class.
        ''' </summary>
        Public Sub SetTaskDateFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.TaskDateColumn)
        End Sub

        ''' <summary>
        ''' Wraps the DateTime in a ColumnValue, the same path the TaskDate property setter uses.
        ''' </summary>
        Public Sub SetTaskDateFieldValue(ByVal val As DateTime)
            MyBase.SetValue(New ColumnValue(val),TableUtils.TaskDateColumn)
        End Sub

        Public Function GetCustomerContactValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.CustomerContactColumn)
        End Function

        Public Function GetCustomerContactFieldValue() As String
            Return MyBase.GetValue(TableUtils.CustomerContactColumn).ToString()
        End Function

        Public Sub SetCustomerContactFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.CustomerContactColumn)
        End Sub
        
        Public Sub SetCustomerContactFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val),TableUtils.CustomerContactColumn)
        End Sub

        Public Function GetSalesRepresentativeValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.SalesRepresentativeColumn)
        End Function

        Public Function GetSalesRepresentativeFieldValue() As String
            Return MyBase.GetValue(TableUtils.SalesRepresentativeColumn).ToString()
        End Function

        Public Sub SetSalesRepresentativeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.SalesRepresentativeColumn)
        End Sub
        
        Public Sub SetSalesRepresentativeFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val),TableUtils.SalesRepresentativeColumn)
        End Sub

        Public Function GetExplanationsValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.ExplanationsColumn)
        End Function

        Public Function GetExplanationsFieldValue() As String
            Return MyBase.GetValue(TableUtils.ExplanationsColumn).ToString()
        End Function

        Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.ExplanationsColumn)
        End Sub
        
        Public Sub SetExplanationsFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val),TableUtils.ExplanationsColumn)
        End Sub

#End Region

#Region "Convenience properties to get/set values of fields"
    
        ''' <summary>
        ''' These properties repeat the FieldValue getters and the typed setters one for one, so any
        ''' change to how a column is read or written must be made in both places to keep them in
        ''' step.
        ''' </summary>
        Public Property [CustomerCode]() As String
            Get
                Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val),TableUtils.CustomerCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: it has no Set block, matching the absence of a TaskID setter method above.
        ''' </summary>
        Public ReadOnly Property [TaskID]() As Int32
            Get
                Return MyBase.GetValue(TableUtils.TaskIDColumn).ToInt32()
            End Get
        End Property

        Public Property [TaskDescription]() As String
            Get
                Return MyBase.GetValue(TableUtils.TaskDescriptionColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val),TableUtils.TaskDescriptionColumn)
            End Set
        End Property

        ''' <summary>
        ''' Typed as DateTime, so assignment always goes through a DateTime-built ColumnValue and
        ''' never through the SetString path of SetTaskDateFieldValue(String).
        ''' </summary>
        Public Property [TaskDate]() As DateTime
            Get
                Return MyBase.GetValue(TableUtils.TaskDateColumn).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                MyBase.SetValue(New ColumnValue(val),TableUtils.TaskDateColumn)
            End Set
        End Property


        Public Property [CustomerContact]() As String
            Get
                Return MyBase.GetValue(TableUtils.CustomerContactColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val),TableUtils.CustomerContactColumn)
            End Set
        End Property

        Public Property [SalesRepresentative]() As String
            Get
                Return MyBase.GetValue(TableUtils.SalesRepresentativeColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val),TableUtils.SalesRepresentativeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as the other text properties: reads convert with ToString and writes
        ''' wrap the value in a new ColumnValue for ExplanationsColumn.
        ''' </summary>
        Public Property [Explanations]() As String
            Get
                Return MyBase.GetValue(TableUtils.ExplanationsColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val),TableUtils.ExplanationsColumn)
            End Set
        End Property

#End Region


    End Class

End Namespace
