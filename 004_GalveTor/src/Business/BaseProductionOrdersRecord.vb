Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' The generated superclass for the <see cref="ProductionOrdersRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use the methods of the <see cref="ProductionOrdersView"></see> class.
    ''' </remarks>
    Public Class BaseProductionOrdersRecord
        Inherits KeylessRecord
        ''' <summary>
        ''' Protected, so instances come only through a subclass; every record is bound to the
        ''' shared TableUtils view, and all column lookups below resolve against it. The base is
        ''' KeylessRecord, so RecordID is read and written here like any other column.
        ''' </summary>
        Protected Sub New()
            ' TableUtils is a Shared field, so its initializer has already run before this
            ' constructor body executes; the base always receives the same
            ' ProductionOrdersView.Instance.
            MyBase.New(TableUtils)
        End Sub

        ''' <summary>
        ''' One view object is shared by every record of this type. ReadOnly means it cannot be
        ''' swapped after type initialization, so every TableUtils.xxxColumn reference in this class
        ''' always points at the same view.
        ''' </summary>
        Public Shared ReadOnly TableUtils As ProductionOrdersView = ProductionOrdersView.Instance

        ''' <summary>
        ''' Gives an existing KeylessRecord this typed accessor surface while still pairing it with
        ''' the same shared TableUtils view.
        ''' </summary>
        Protected Sub New(ByVal record As KeylessRecord)
            MyBase.New(record, TableUtils)
        End Sub

#Region "Convenience methods to get/set values of fields"

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetRecordIDValue() As ColumnValue

            ' No conversion is applied here. Use this form when the raw ColumnValue is needed
            ' rather than an Integer.
            Return GetValue(TableUtils.RecordIDColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        ''' <remarks>If the value is null, the function returns 0</remarks>
        Public Function GetRecordIDFieldValue() As Integer

            ' The result is always an Integer from ToInt32, even though the setters below also
            ' accept Long, Double and Decimal. Values written through those overloads are read
            ' back only through this Integer conversion.
            Return GetValue(TableUtils.RecordIDColumn).ToInt32()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRecordIDFieldValue(ByVal val As ColumnValue)
            ' The ColumnValue is stored as passed, with no wrapping or conversion.
            SetValue(val, TableUtils.RecordIDColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetRecordIDFieldValue(ByVal val As String)

            ' For this numeric column, string input goes through SetString rather than being
            ' wrapped in a new ColumnValue, as the text columns further down do. How the text is
            ' interpreted is left to SetString.
            SetString(val, TableUtils.RecordIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRecordIDFieldValue(ByVal val As Double)

            ' The Double is wrapped directly in a ColumnValue, but the column is read back through
            ' ToInt32.
            SetValue(New ColumnValue(val), TableUtils.RecordIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRecordIDFieldValue(ByVal val As Decimal)

            ' Same pattern as the Double overload; the read side is still Integer.
            SetValue(New ColumnValue(val), TableUtils.RecordIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRecordIDFieldValue(ByVal val As Long)

            ' A Long is accepted here, while the RecordID property below takes only an Integer.
            SetValue(New ColumnValue(val), TableUtils.RecordIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetWorkOrderNoValue() As ColumnValue

            ' The raw value, before any conversion to Integer.
            Return GetValue(TableUtils.WorkOrderNoColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        ''' <remarks>If the value is null, the function returns 0</remarks>
        Public Function GetWorkOrderNoFieldValue() As Integer

            ' WorkOrderNo is numeric and read as Integer. DepartmentNo and LotNo are held as text,
            ' despite the similar names.
            Return GetValue(TableUtils.WorkOrderNoColumn).ToInt32()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderNoFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.WorkOrderNoColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetWorkOrderNoFieldValue(ByVal val As String)

            ' String input for this numeric column goes through SetString, as it does for
            ' RecordID.
            SetString(val, TableUtils.WorkOrderNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderNoFieldValue(ByVal val As Double)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderNoFieldValue(ByVal val As Decimal)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderNoFieldValue(ByVal val As Long)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetStockCodeValue() As ColumnValue

            Return GetValue(TableUtils.StockCodeColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetStockCodeFieldValue() As String

            ' Text columns are read with ToString. Nothing here trims or otherwise reshapes the
            ' result.
            Return GetValue(TableUtils.StockCodeColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetStockCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.StockCodeColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetStockCodeFieldValue(ByVal val As String)

            ' Text columns wrap the string in a ColumnValue directly instead of calling SetString,
            ' which the numeric and date columns use for their string overloads.
            SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetInventoryNameValue() As ColumnValue

            Return GetValue(TableUtils.InventoryNameColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetInventoryNameFieldValue() As String

            Return GetValue(TableUtils.InventoryNameColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetInventoryNameFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.InventoryNameColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetInventoryNameFieldValue(ByVal val As String)

            ' Same direct wrapping as the other text columns; there is no SetString path here.
            SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetPartCodeValue() As ColumnValue

            Return GetValue(TableUtils.PartCodeColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetPartCodeFieldValue() As String

            Return GetValue(TableUtils.PartCodeColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetPartCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.PartCodeColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetPartCodeFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.PartCodeColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetUnitNameValue() As ColumnValue

            Return GetValue(TableUtils.UnitNameColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetUnitNameFieldValue() As String

            ' UnitName is text only; there is no numeric overload for it.
            Return GetValue(TableUtils.UnitNameColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetUnitNameFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.UnitNameColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetUnitNameFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.UnitNameColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetRoutingCodeValue() As ColumnValue

            Return GetValue(TableUtils.RoutingCodeColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetRoutingCodeFieldValue() As String

            ' RoutingCode is held as text, so a value such as "007" is compared as a string and
            ' not as the number 7.
            Return GetValue(TableUtils.RoutingCodeColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRoutingCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.RoutingCodeColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetRoutingCodeFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.RoutingCodeColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetRoutingDescriptionValue() As ColumnValue

            Return GetValue(TableUtils.RoutingDescriptionColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetRoutingDescriptionFieldValue() As String

            ' Read as text like the other descriptive columns.
            Return GetValue(TableUtils.RoutingDescriptionColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetRoutingDescriptionFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.RoutingDescriptionColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetRoutingDescriptionFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.RoutingDescriptionColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetSalesOrderIDValue() As ColumnValue

            Return GetValue(TableUtils.SalesOrderIDColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        ''' <remarks>If the value is null, the function returns 0</remarks>
        Public Function GetSalesOrderIDFieldValue() As Integer

            ' SalesOrderID is read as Integer through ToInt32, the same as the other ID columns.
            Return GetValue(TableUtils.SalesOrderIDColumn).ToInt32()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetSalesOrderIDFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.SalesOrderIDColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetSalesOrderIDFieldValue(ByVal val As String)

            ' String input for this numeric column goes through SetString.
            SetString(val, TableUtils.SalesOrderIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetSalesOrderIDFieldValue(ByVal val As Double)

            SetValue(New ColumnValue(val), TableUtils.SalesOrderIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetSalesOrderIDFieldValue(ByVal val As Decimal)

            SetValue(New ColumnValue(val), TableUtils.SalesOrderIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetSalesOrderIDFieldValue(ByVal val As Long)

            SetValue(New ColumnValue(val), TableUtils.SalesOrderIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetLotNoValue() As ColumnValue

            Return GetValue(TableUtils.LotNoColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetLotNoFieldValue() As String

            ' LotNo is held as text even though its name ends in "No". Leading zeros and letters
            ' therefore stay part of the value when it is compared.
            Return GetValue(TableUtils.LotNoColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetLotNoFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.LotNoColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetLotNoFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.LotNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetWorkOrderTypeIDValue() As ColumnValue

            Return GetValue(TableUtils.WorkOrderTypeIDColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        ''' <remarks>If the value is null, the function returns 0</remarks>
        Public Function GetWorkOrderTypeIDFieldValue() As Integer

            ' WorkOrderTypeID is read as Integer, like the other ID columns.
            Return GetValue(TableUtils.WorkOrderTypeIDColumn).ToInt32()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderTypeIDFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.WorkOrderTypeIDColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetWorkOrderTypeIDFieldValue(ByVal val As String)

            ' String input for this numeric column goes through SetString.
            SetString(val, TableUtils.WorkOrderTypeIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderTypeIDFieldValue(ByVal val As Double)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderTypeIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderTypeIDFieldValue(ByVal val As Decimal)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderTypeIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetWorkOrderTypeIDFieldValue(ByVal val As Long)

            SetValue(New ColumnValue(val), TableUtils.WorkOrderTypeIDColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetQuantityValue() As ColumnValue

            Return GetValue(TableUtils.QuantityColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        ''' <remarks>If the value is null, the function returns 0</remarks>
        Public Function GetQuantityFieldValue() As Double

            ' Quantity is the only Double-typed field, so fractional amounts are kept on read. The
            ' other numeric columns go through ToInt32 instead.
            Return GetValue(TableUtils.QuantityColumn).ToDouble()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetQuantityFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.QuantityColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetQuantityFieldValue(ByVal val As String)

            ' String quantities go through SetString, as the other numeric columns do.
            SetString(val, TableUtils.QuantityColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetQuantityFieldValue(ByVal val As Double)

            SetValue(New ColumnValue(val), TableUtils.QuantityColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetQuantityFieldValue(ByVal val As Decimal)

            SetValue(New ColumnValue(val), TableUtils.QuantityColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetQuantityFieldValue(ByVal val As Long)

            SetValue(New ColumnValue(val), TableUtils.QuantityColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetBOMCodeValue() As ColumnValue

            Return GetValue(TableUtils.BOMCodeColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetBOMCodeFieldValue() As String

            ' BOMCode is held as text only.
            Return GetValue(TableUtils.BOMCodeColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetBOMCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.BOMCodeColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetBOMCodeFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.BOMCodeColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetPriorityValue() As ColumnValue

            Return GetValue(TableUtils.PriorityColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetPriorityFieldValue() As String

            ' Priority is held as text, so ordering by it is a string comparison. For example,
            ' "10" sorts before "9" in ordinal order, because '1' < '9'.
            Return GetValue(TableUtils.PriorityColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetPriorityFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.PriorityColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetPriorityFieldValue(ByVal val As String)

            ' Wrapped directly like the other text columns; nothing checks it against a set of
            ' priority values here.
            SetValue(New ColumnValue(val), TableUtils.PriorityColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetStatusValue() As ColumnValue

            Return GetValue(TableUtils.StatusColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetStatusFieldValue() As String

            ' Status is free text at this level. Nothing in this class restricts it to a set of
            ' values.
            Return GetValue(TableUtils.StatusColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.StatusColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetStatusFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.StatusColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetScheduledDateValue() As ColumnValue

            Return GetValue(TableUtils.ScheduledDateColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetScheduledDateFieldValue() As Date

            ' ToDateTime returns a Date. In VB, Date and System.DateTime are the same type, so
            ' this matches the DateTime setter below.
            Return GetValue(TableUtils.ScheduledDateColumn).ToDateTime()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetScheduledDateFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.ScheduledDateColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetScheduledDateFieldValue(ByVal val As String)

            ' Date text goes through SetString. How it is parsed is left to SetString and not
            ' handled here.
            SetString(val, TableUtils.ScheduledDateColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetScheduledDateFieldValue(ByVal val As System.DateTime)

            ' DateTime values are wrapped directly. The ScheduledDate property setter uses the
            ' same path.
            SetValue(New ColumnValue(val), TableUtils.ScheduledDateColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetDepartmentNoValue() As ColumnValue

            Return GetValue(TableUtils.DepartmentNoColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetDepartmentNoFieldValue() As String

            ' DepartmentNo is text, unlike WorkOrderNo. Compare it as a string, not a number.
            Return GetValue(TableUtils.DepartmentNoColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.DepartmentNoColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetDepartmentNoFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetDepartmentNameValue() As ColumnValue

            Return GetValue(TableUtils.DepartmentNameColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetDepartmentNameFieldValue() As String

            ' Read as text; there is no numeric form of this column.
            Return GetValue(TableUtils.DepartmentNameColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetDepartmentNameFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.DepartmentNameColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>

        Public Sub SetDepartmentNameFieldValue(ByVal val As String)

            SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' </summary>
        Public Function GetStartDateValue() As ColumnValue

            Return GetValue(TableUtils.StartDateColumn)

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It works the same way as the GetValue method but returns the value as a primitive type.
        ''' </summary>
        Public Function GetStartDateFieldValue() As Date

            ' Read as Date, like ScheduledDate.
            Return GetValue(TableUtils.StartDateColumn).ToDateTime()

        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetStartDateFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.StartDateColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary/>
        Public Sub SetStartDateFieldValue(ByVal val As String)

            ' Date text goes through SetString, as it does for ScheduledDate.
            SetString(val, TableUtils.StartDateColumn)

        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' </summary>
        Public Sub SetStartDateFieldValue(ByVal val As System.DateTime)

            ' DateTime values are wrapped directly. The StartDate property setter uses the same
            ' path.
            SetValue(New ColumnValue(val), TableUtils.StartDateColumn)

        End Sub

#End Region


#Region "Convenience methods to get field names"

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property RecordID() As Integer
            Get
                ' Reads the same way as GetRecordIDFieldValue, so both routes always give the same
                ' Integer.
                Return GetValue(TableUtils.RecordIDColumn).ToInt32()
            End Get
            Set(ByVal val As Integer)
                ' The property takes only an Integer. For Long, Double, Decimal or String input,
                ' use the SetRecordIDFieldValue overloads.
                SetValue(New ColumnValue(val), TableUtils.RecordIDColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property WorkOrderNo() As Integer
            Get
                ' Same conversion as GetWorkOrderNoFieldValue.
                Return GetValue(TableUtils.WorkOrderNoColumn).ToInt32()
            End Get
            Set(ByVal val As Integer)
                ' Integer only here; the SetWorkOrderNoFieldValue overloads cover the other input
                ' types.
                SetValue(New ColumnValue(val), TableUtils.WorkOrderNoColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property StockCode() As String
            Get
                Return GetValue(TableUtils.StockCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                ' Property setters for text columns wrap the string directly, matching the
                ' SetStockCodeFieldValue(String) overload.
                SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property InventoryName() As String
            Get
                Return GetValue(TableUtils.InventoryNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property PartCode() As String
            Get
                Return GetValue(TableUtils.PartCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.PartCodeColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property UnitName() As String
            Get
                Return GetValue(TableUtils.UnitNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.UnitNameColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property RoutingCode() As String
            Get
                Return GetValue(TableUtils.RoutingCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.RoutingCodeColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property RoutingDescription() As String
            Get
                Return GetValue(TableUtils.RoutingDescriptionColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.RoutingDescriptionColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property SalesOrderID() As Integer
            Get
                ' Same ToInt32 conversion as GetSalesOrderIDFieldValue.
                Return GetValue(TableUtils.SalesOrderIDColumn).ToInt32()
            End Get
            Set(ByVal val As Integer)
                ' The Integer is wrapped directly. String input must go through
                ' SetSalesOrderIDFieldValue to reach SetString.
                SetValue(New ColumnValue(val), TableUtils.SalesOrderIDColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property LotNo() As String
            Get
                Return GetValue(TableUtils.LotNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                ' LotNo stays text on both the read and write sides of the property.
                SetValue(New ColumnValue(val), TableUtils.LotNoColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property WorkOrderTypeID() As Integer
            Get
                ' Same ToInt32 conversion as GetWorkOrderTypeIDFieldValue.
                Return GetValue(TableUtils.WorkOrderTypeIDColumn).ToInt32()
            End Get
            Set(ByVal val As Integer)
                SetValue(New ColumnValue(val), TableUtils.WorkOrderTypeIDColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property Quantity() As Double
            Get
                ' Double on both the get and set sides, so a fractional quantity round-trips
                ' through this property without any Integer step.
                Return GetValue(TableUtils.QuantityColumn).ToDouble()
            End Get
            Set(ByVal val As Double)
                SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property BOMCode() As String
            Get
                Return GetValue(TableUtils.BOMCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.BOMCodeColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property Priority() As String
            Get
                ' String-typed, so callers sorting or comparing priorities get string semantics,
                ' as noted for GetPriorityFieldValue.
                Return GetValue(TableUtils.PriorityColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property Status() As String
            Get
                ' String-typed; no set of allowed values is enforced in this class.
                Return GetValue(TableUtils.StatusColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.StatusColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property ScheduledDate() As Date
            Get
                ' Date on both sides, matching the System.DateTime setter overload.
                Return GetValue(TableUtils.ScheduledDateColumn).ToDateTime()
            End Get
            Set(ByVal val As Date)
                ' Date values are wrapped directly. Text dates must go through
                ' SetScheduledDateFieldValue(String) to reach SetString.
                SetValue(New ColumnValue(val), TableUtils.ScheduledDateColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property DepartmentNo() As String
            Get
                ' Text on both sides, despite the "No" in the name.
                Return GetValue(TableUtils.DepartmentNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property DepartmentName() As String
            Get
                Return GetValue(TableUtils.DepartmentNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)
            End Set
        End Property


        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        Public Property StartDate() As Date
            Get
                ' Date on both sides, matching GetStartDateFieldValue.
                Return GetValue(TableUtils.StartDateColumn).ToDateTime()
            End Get
            Set(ByVal val As Date)
                ' Date values are wrapped directly. Text dates must go through
                ' SetStartDateFieldValue(String).
                SetValue(New ColumnValue(val), TableUtils.StartDateColumn)
            End Set
        End Property


#End Region

    End Class

End Namespace
