Imports System
Imports System.Data
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses.Data

Namespace Business
  
#Region "BaseMaintenanceMandatoryRequestBreakdownRecord "

  ''' <summary>
  ''' Typed accessors for the RequestID, BreakdownCode and Explanation fields. Every one of them
  ''' reads or writes through the shared TableUtils columns.
  ''' </summary>
  Public Class BaseMaintenanceMandatoryRequestBreakdownRecord 
    Inherits PrimaryKeyRecord

#Region "Constructors"

    Protected Sub New()
      ' Passes the table singleton to the base class, which binds the new record to that table's
      ' column definitions.
      MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds a typed record from an existing PrimaryKeyRecord bound to the same table.
    ''' </summary>
    Protected Sub New(ByVal [record] As PrimaryKeyRecord)
      MyBase.New(record, TableUtils)
    End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

     ' RequestID
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.RequestID)
    ''' </summary>
    ''' <returns>
    ''' ColumnValue
    ''' </returns>
    
    Public Function GetRequestIDValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.RequestIDColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.RequestID)
    ''' </summary>
    ''' <returns>
    ''' Integer
    ''' </returns>

    Public Function GetRequestIDFieldValue() As Int32
      Return MyBase.GetValue(TableUtils.RequestIDColumn).ToInt32()
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling SetValue on the record with the associated column (e.g. record.SetValue(Tables.MaintenanceMandatoryRequestBreakdown.RequestID)
    ''' </summary>

    Public Sub SetRequestIDFieldValue(ByVal val As ColumnValue)
      MyBase.SetValue(val, TableUtils.RequestIDColumn)
    End Sub

    ''' <summary>
    ''' The string overload uses SetString with the column, unlike the BreakdownCode and Explanation
    ''' string overloads, which wrap the value in a ColumnValue.
    ''' </summary>
    Public Sub SetRequestIDFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.RequestIDColumn)
    End Sub
    ''' <summary>
    ''' The Double, Decimal and Long overloads wrap the value as given. They do not convert it to
    ''' Int32 first.
    ''' </summary>
    Public Sub SetRequestIDFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.RequestIDColumn)
    End Sub

    Public Sub SetRequestIDFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.RequestIDColumn)
    End Sub
    Public Sub SetRequestIDFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.RequestIDColumn)
    End Sub

     ' BreakdownCode
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.BreakdownCode)
    ''' </summary>
    ''' <returns>
    ''' ColumnValue
    ''' </returns>
    
    Public Function GetBreakdownCodeValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.BreakdownCodeColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.BreakdownCode)
    ''' </summary>
    ''' <returns>
    ''' String
    ''' </returns>

    Public Function GetBreakdownCodeFieldValue() As String
      Return MyBase.GetValue(TableUtils.BreakdownCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling SetValue on the record with the associated column (e.g. record.SetValue(Tables.MaintenanceMandatoryRequestBreakdown.BreakdownCode)
    ''' </summary>

    Public Sub SetBreakdownCodeFieldValue(ByVal val As ColumnValue)
      MyBase.SetValue(val, TableUtils.BreakdownCodeColumn)
    End Sub

    Public Sub SetBreakdownCodeFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.BreakdownCodeColumn)
    End Sub

     ' Explanation
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.Explanation)
    ''' </summary>
    ''' <returns>
    ''' ColumnValue
    ''' </returns>
    
    Public Function GetExplanationValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.ExplanationColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling GetValue on the record with the associated column (e.g. record.GetValue(Tables.MaintenanceMandatoryRequestBreakdown.Explanation)
    ''' </summary>
    ''' <returns>
    ''' String
    ''' </returns>

    Public Function GetExplanationFieldValue() As String
      Return MyBase.GetValue(TableUtils.ExplanationColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' It is the same as calling SetValue on the record with the associated column (e.g. record.SetValue(Tables.MaintenanceMandatoryRequestBreakdown.Explanation)
    ''' </summary>

    Public Sub SetExplanationFieldValue(ByVal val As ColumnValue)
      MyBase.SetValue(val, TableUtils.ExplanationColumn)
    End Sub

    Public Sub SetExplanationFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
    End Sub

#End Region


  ' RequestID
    
    Public Property RequestID() As Int32
      Get
        Return MyBase.GetValue(TableUtils.RequestIDColumn).ToInt32()
      End Get
      Set(ByVal val As Int32)
        ' The property setter takes an Int32, so it cannot receive values outside the Int32 range.
        MyBase.SetValue(New ColumnValue(val), TableUtils.RequestIDColumn)
      End Set
    End Property
 ' BreakdownCode
    
    Public Property BreakdownCode() As String
      Get
        Return MyBase.GetValue(TableUtils.BreakdownCodeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.BreakdownCodeColumn)
      End Set
    End Property
 ' Explanation
    
    Public Property Explanation() As String
      Get
        Return MyBase.GetValue(TableUtils.ExplanationColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
      End Set
    End Property


#Region "Class Data"

    ''' <summary>
    ''' This Shared field is set during type initialization, before any constructor runs, so the
    ''' constructors can pass it to the base class.
    ''' </summary>
    Public Shared ReadOnly TableUtils As MaintenanceMandatoryRequestBreakdownTable = MaintenanceMandatoryRequestBreakdownTable.Instance

#End Region


  End Class

#End Region

End Namespace
