#Region "Imports statements"

Option Strict On
Option Explicit On


Imports BaseClasses
Imports BaseClasses.Data
Imports CyveNia.Business


#End Region


Namespace Business


''' <summary>
''' The generated superclass for the <see cref="MaintenanceMandatoryRequestRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="MaintenanceMandatoryRequestTable"></see> class.
''' </remarks>
''' <seealso cref="MaintenanceMandatoryRequestTable"></seealso>
''' <seealso cref="MaintenanceMandatoryRequestRecord"></seealso>

Public Class BaseMaintenanceMandatoryRequestRecord
        Inherits PrimaryKeyRecord


#Region "Shared convenience methods"

    ''' <summary>
    ''' Shadows hides any inherited TableUtils, so every column accessor in this class resolves
    ''' against the one shared MaintenanceMandatoryRequestTable instance.
    ''' </summary>
    Public Shared Shadows ReadOnly TableUtils As MaintenanceMandatoryRequestTable = MaintenanceMandatoryRequestTable.Instance

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Protected, so records are obtained through the table class. The table is passed to the base
    ''' record so it knows which columns and key this record holds.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds a record of this type from an existing PrimaryKeyRecord and binds it to this table's
    ''' column definitions.
    ''' </summary>
    Protected Sub New(ByVal record As PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the RequestID field.
    ''' </summary>
    Public Function GetRequestIDValue() As ColumnValue
        ' Returns the ColumnValue itself rather than a converted Int32. Use it when the conversion
        ' done in GetRequestIDFieldValue is not wanted.
        Return GetValue(TableUtils.RequestIDColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestID field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetRequestIDFieldValue() As Int32
        ' RequestID has only getters in this class. There is no Set method and no property setter,
        ' so the key is never assigned through these helpers.
        Return Me.GetValue(TableUtils.RequestIDColumn).ToInt32()
    End Function

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the RequestTitle field.
    ''' </summary>
    Public Function GetRequestTitleValue() As ColumnValue
        ' Each field has two getters. The Get...Value form returns the raw ColumnValue and the
        ' Get...FieldValue form returns a converted value. Use the raw form when the typed result
        ' is not wanted.
        Return GetValue(TableUtils.RequestTitleColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestTitle field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetRequestTitleFieldValue() As String
        ' ToString turns the stored value into text. Every string field below is read the same
        ' way.
        Return Me.GetValue(TableUtils.RequestTitleColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the RequestTitle field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestTitleFieldValue(ByVal val As ColumnValue)
        ' Passes the ColumnValue through unchanged. A value read from another record with
        ' GetRequestTitleValue can therefore be stored as it is, without converting it to text
        ' first.
        MyBase.SetValue(val, TableUtils.RequestTitleColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the RequestTitle field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestTitleFieldValue(ByVal val As String)
        ' The String overload wraps the text in a new ColumnValue, so both overloads end in the
        ' same SetValue call on the same column.
        MyBase.SetValue(New ColumnValue(val), TableUtils.RequestTitleColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the TypeCode field.
    ''' </summary>
    Public Function GetTypeCodeValue() As ColumnValue
        Return GetValue(TableUtils.TypeCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the TypeCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetTypeCodeFieldValue() As String
        Return Me.GetValue(TableUtils.TypeCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the TypeCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetTypeCodeFieldValue(ByVal val As ColumnValue)
        ' The ColumnValue overload stores the value as given. The String overload below wraps it
        ' first. Both write TypeCodeColumn.
        MyBase.SetValue(val, TableUtils.TypeCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the TypeCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetTypeCodeFieldValue(ByVal val As String)
        ' The TypeCode property setter further down does the same wrap. A change to how TypeCode
        ' is stored must be made in both places.
        MyBase.SetValue(New ColumnValue(val), TableUtils.TypeCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the GroupCode field.
    ''' </summary>
    Public Function GetGroupCodeValue() As ColumnValue
        Return GetValue(TableUtils.GroupCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the GroupCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetGroupCodeFieldValue() As String
        Return Me.GetValue(TableUtils.GroupCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the GroupCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetGroupCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on GroupCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.GroupCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the GroupCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetGroupCodeFieldValue(ByVal val As String)
        ' The GroupCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.GroupCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the EquipmentCode field.
    ''' </summary>
    Public Function GetEquipmentCodeValue() As ColumnValue
        Return GetValue(TableUtils.EquipmentCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the EquipmentCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetEquipmentCodeFieldValue() As String
        Return Me.GetValue(TableUtils.EquipmentCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the EquipmentCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetEquipmentCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on EquipmentCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.EquipmentCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the EquipmentCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetEquipmentCodeFieldValue(ByVal val As String)
        ' The EquipmentCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.EquipmentCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the SerialNo field.
    ''' </summary>
    Public Function GetSerialNoValue() As ColumnValue
        Return GetValue(TableUtils.SerialNoColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the SerialNo field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetSerialNoFieldValue() As String
        Return Me.GetValue(TableUtils.SerialNoColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the SerialNo field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetSerialNoFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on SerialNoColumn without conversion.
        MyBase.SetValue(val, TableUtils.SerialNoColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the SerialNo field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetSerialNoFieldValue(ByVal val As String)
        ' The SerialNo property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.SerialNoColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the CustomerCode field.
    ''' </summary>
    Public Function GetCustomerCodeValue() As ColumnValue
        Return GetValue(TableUtils.CustomerCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the CustomerCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetCustomerCodeFieldValue() As String
        Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the CustomerCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on CustomerCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.CustomerCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the CustomerCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetCustomerCodeFieldValue(ByVal val As String)
        ' The CustomerCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the ProductCode field.
    ''' </summary>
    Public Function GetProductCodeValue() As ColumnValue
        Return GetValue(TableUtils.ProductCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the ProductCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetProductCodeFieldValue() As String
        Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the ProductCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on ProductCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.ProductCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the ProductCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetProductCodeFieldValue(ByVal val As String)
        ' The ProductCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the DepartmentCode field.
    ''' </summary>
    Public Function GetDepartmentCodeValue() As ColumnValue
        Return GetValue(TableUtils.DepartmentCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the DepartmentCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetDepartmentCodeFieldValue() As String
        Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the DepartmentCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetDepartmentCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on DepartmentCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.DepartmentCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the DepartmentCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetDepartmentCodeFieldValue(ByVal val As String)
        ' The DepartmentCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the LocationCode field.
    ''' </summary>
    Public Function GetLocationCodeValue() As ColumnValue
        Return GetValue(TableUtils.LocationCodeColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the LocationCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetLocationCodeFieldValue() As String
        Return Me.GetValue(TableUtils.LocationCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the LocationCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetLocationCodeFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on LocationCodeColumn without conversion.
        MyBase.SetValue(val, TableUtils.LocationCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the LocationCode field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetLocationCodeFieldValue(ByVal val As String)
        ' The LocationCode property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.LocationCodeColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the RequestDate field.
    ''' </summary>
    Public Function GetRequestDateValue() As ColumnValue
        Return GetValue(TableUtils.RequestDateColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestDate field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetRequestDateFieldValue() As DateTime
        ' ToDateTime returns a DateTime, which is a value type. The result is therefore never
        ' Nothing; a missing value surfaces as the default the existing comment describes.
        Return Me.GetValue(TableUtils.RequestDateColumn).ToDateTime()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the RequestDate field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestDateFieldValue(ByVal val As ColumnValue)
        ' RequestDate is the only field with three setters: ColumnValue, String and DateTime.
        MyBase.SetValue(val, TableUtils.RequestDateColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the RequestDate field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestDateFieldValue(ByVal val As String)
        ' Unlike the other String setters, this one calls SetString instead of wrapping the text
        ' in a ColumnValue. The text is handed to the base record for a DateTime column rather
        ' than stored as a string ColumnValue.
        MyBase.SetString(val, TableUtils.RequestDateColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the RequestDate field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestDateFieldValue(ByVal val As DateTime)
        ' The DateTime overload wraps the value directly, so no text interpretation is involved.
        MyBase.SetValue(New ColumnValue(val), TableUtils.RequestDateColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the RequestBy field.
    ''' </summary>
    Public Function GetRequestByValue() As ColumnValue
        Return GetValue(TableUtils.RequestByColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestBy field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetRequestByFieldValue() As String
        Return Me.GetValue(TableUtils.RequestByColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the RequestBy field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestByFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on RequestByColumn without conversion.
        MyBase.SetValue(val, TableUtils.RequestByColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the RequestBy field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestByFieldValue(ByVal val As String)
        ' The RequestBy property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.RequestByColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the Priority field.
    ''' </summary>
    Public Function GetPriorityValue() As ColumnValue
        Return GetValue(TableUtils.PriorityColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the Priority field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetPriorityFieldValue() As String
        ' Priority is read and written as text here. No range or list of allowed values is checked
        ' in this class.
        Return Me.GetValue(TableUtils.PriorityColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the Priority field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetPriorityFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on PriorityColumn without conversion.
        MyBase.SetValue(val, TableUtils.PriorityColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the Priority field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetPriorityFieldValue(ByVal val As String)
        ' The Priority property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the RequestDetail field.
    ''' </summary>
    Public Function GetRequestDetailValue() As ColumnValue
        Return GetValue(TableUtils.RequestDetailColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestDetail field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetRequestDetailFieldValue() As String
        Return Me.GetValue(TableUtils.RequestDetailColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the RequestDetail field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestDetailFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on RequestDetailColumn without conversion.
        MyBase.SetValue(val, TableUtils.RequestDetailColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the RequestDetail field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetRequestDetailFieldValue(ByVal val As String)
        ' The RequestDetail property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.RequestDetailColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for retrieving a ColumnValue for the Status field.
    ''' </summary>
    Public Function GetStatusValue() As ColumnValue
        Return GetValue(TableUtils.StatusColumn)
    End Function

    ''' <summary>
    ''' Convenience method for retrieving the value of the Status field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Function GetStatusFieldValue() As String
        ' Status is read and written as plain text. No check of its value is made in this class.
        Return Me.GetValue(TableUtils.StatusColumn).ToString()
    End Function

    ''' <summary>
    ''' Convenience method for setting the value of the Status field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
        ' Stores the given ColumnValue on StatusColumn without conversion.
        MyBase.SetValue(val, TableUtils.StatusColumn)
    End Sub

    ''' <summary>
    ''' Convenience method for setting the value of the Status field.
    ''' </summary>
    ''' <param name="val">New value for the field</param>
    Public Sub SetStatusFieldValue(ByVal val As String)
        ' The Status property setter repeats this wrap, so the two must stay identical.
        MyBase.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
    End Sub

#End Region

#Region "Convenience methods to get field names"

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestID field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public ReadOnly Property RequestID() As Int32
        Get
            ' This matches the missing setter above: the property form of RequestID is ReadOnly as
            ' well.
            Return Me.GetValue(TableUtils.RequestIDColumn).ToInt32()
        End Get
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestTitle field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property RequestTitle() As String
        Get
            Return Me.GetValue(TableUtils.RequestTitleColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' The property setters repeat the String Set methods. Both paths must store the same
            ' ColumnValue, so a change to one needs the same change to the other.
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.RequestTitleColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the TypeCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property TypeCode() As String
        Get
            Return Me.GetValue(TableUtils.TypeCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetTypeCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.TypeCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the GroupCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property GroupCode() As String
        Get
            Return Me.GetValue(TableUtils.GroupCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetGroupCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.GroupCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the EquipmentCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property EquipmentCode() As String
        Get
            Return Me.GetValue(TableUtils.EquipmentCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetEquipmentCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.EquipmentCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the SerialNo field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property SerialNo() As String
        Get
            Return Me.GetValue(TableUtils.SerialNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetSerialNoFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.SerialNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the CustomerCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property CustomerCode() As String
        Get
            Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetCustomerCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.CustomerCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the ProductCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property ProductCode() As String
        Get
            Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetProductCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.ProductCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the DepartmentCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property DepartmentCode() As String
        Get
            Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetDepartmentCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.DepartmentCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the LocationCode field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property LocationCode() As String
        Get
            Return Me.GetValue(TableUtils.LocationCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetLocationCodeFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.LocationCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestDate field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property RequestDate() As DateTime
        Get
            Return Me.GetValue(TableUtils.RequestDateColumn).ToDateTime()
        End Get
        Set(ByVal Value As DateTime)
            ' The property accepts only DateTime. Text input has to go through
            ' SetRequestDateFieldValue(String), which uses SetString instead.
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.RequestDateColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestBy field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property RequestBy() As String
        Get
            Return Me.GetValue(TableUtils.RequestByColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetRequestByFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.RequestByColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the Priority field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property Priority() As String
        Get
            Return Me.GetValue(TableUtils.PriorityColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetPriorityFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.PriorityColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the RequestDetail field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property RequestDetail() As String
        Get
            Return Me.GetValue(TableUtils.RequestDetailColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetRequestDetailFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.RequestDetailColumn)
        End Set
    End Property

    ''' <summary>
    ''' Convenience method for retrieving the value of the Status field.
    ''' </summary>
    ''' <returns>
    ''' If the value is Nothing then the value of DatabaseDefault for the column will be returned.
     ''' </returns>
    Public Property Status() As String
        Get
            Return Me.GetValue(TableUtils.StatusColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Same wrap as SetStatusFieldValue(String).
            Dim colValue As ColumnValue = New ColumnValue(Value)
            MyBase.SetValue(colValue, TableUtils.StatusColumn)
        End Set
    End Property

#End Region

End Class

End Namespace
