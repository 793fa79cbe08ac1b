Imports System
Imports System.Data
Imports System.Data.Common
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business

Namespace Business


''' <summary>
''' The generated record superclass for the <see cref="WarehouseReceiptsView"></see> table.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="WarehouseReceiptsView"></see> class.
''' </remarks>
''' <seealso cref="WarehouseReceiptsView"></seealso>

Public Class BaseWarehouseReceiptsRecord
	Inherits KeylessRecord

				
	Protected Sub New()
		' TableUtils is Shared, so its initializer has run before any instance constructor
		' executes, even though it is declared below this constructor. The base class therefore
		' always gets whatever WarehouseReceiptsView.Instance returned when the class was first
		' used.
		MyBase.New(TableUtils)        
	End Sub

	''' <summary>
	''' Access the WarehouseReceiptsView Table Singleton instance.
	''' </summary>
	Public Shared ReadOnly TableUtils As WarehouseReceiptsView = WarehouseReceiptsView.Instance

	
	Protected Sub New(ByVal record As KeylessRecord)
		' Binds the new record to the same TableUtils singleton, whatever table the passed record
		' came from. Whether the column values are shared with that record or duplicated is
		' decided by KeylessRecord.
		MyBase.New(record, TableUtils)        
	End Sub
			
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptNoValue() As ColumnValue
		' The ...Value getters return the ColumnValue itself, with no conversion. They are the
		' only accessors here that show the raw value before it is turned into Int32, Double,
		' DateTime or String.
		Return MyBase.GetValue(TableUtils.ReceiptNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptNoFieldValue() As Int32
		' Int32 cannot be Nothing, so this result alone cannot show an empty column. Use
		' GetReceiptNoValue to inspect the raw ColumnValue.
		Return MyBase.GetValue(TableUtils.ReceiptNoColumn).ToInt32()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptNoFieldValue(ByVal val As ColumnValue)
		' The ColumnValue overloads pass val straight to SetValue. Nothing here checks that it
		' matches the column's Int32 read type.
		MyBase.SetValue(val, TableUtils.ReceiptNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptNoFieldValue(ByVal val As String)
		' ReceiptNo is read as Int32, but this overload passes the raw text to SetString instead
		' of wrapping it in a ColumnValue the way the text-column setters do. Turning the text
		' into a number is left to the base class, so text such as "" or "12x" is not rejected
		' here.
		MyBase.SetString(val, TableUtils.ReceiptNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptNoFieldValue(ByVal val As Double)

		' The Double is stored as given, without rounding, but GetReceiptNoFieldValue reads the
		' column with ToInt32. For example, what 12.5 comes back as is decided by
		' ColumnValue.ToInt32, not here.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReceiptNoColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptNoFieldValue(ByVal val As Decimal)

		' A Decimal such as 7.9 is stored as given. Only the ToInt32 read turns it into an Int32.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReceiptNoColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptNoFieldValue(ByVal val As Int64)

		' An Int64 can exceed Int32.MaxValue (2147483647), for example 3000000000. It is stored
		' unchanged, and the later ToInt32 read decides what happens to it.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReceiptNoColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWaybillNoValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.WaybillNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWaybillNoFieldValue() As String
		' What an empty WaybillNo yields depends on ColumnValue.ToString; this getter adds no
		' handling of its own.
		Return MyBase.GetValue(TableUtils.WaybillNoColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWaybillNoFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.WaybillNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWaybillNoFieldValue(ByVal val As String)
		' Text columns wrap the string in a ColumnValue, unlike the numeric and date columns,
		' whose String overloads call SetString. Keep that split if a column's type changes.

		MyBase.SetValue(New ColumnValue(val), TableUtils.WaybillNoColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWarehouseCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.WarehouseCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWarehouseCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.WarehouseCodeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWarehouseCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.WarehouseCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWarehouseCodeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.WarehouseCodeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetTransactionTypeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TransactionTypeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetTransactionTypeFieldValue() As String
		Return MyBase.GetValue(TableUtils.TransactionTypeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetTransactionTypeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.TransactionTypeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetTransactionTypeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.TransactionTypeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptDateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ReceiptDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptDateFieldValue() As DateTime
		' DateTime is a value type and cannot be Nothing. To see whether the column is empty, read
		' GetReceiptDateValue instead.
		Return MyBase.GetValue(TableUtils.ReceiptDateColumn).ToDateTime()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptDateFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ReceiptDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptDateFieldValue(ByVal val As String)
		' ReceiptDate is read as DateTime, but this overload passes the raw text to SetString.
		' Parsing it, including which date format and culture apply, is left to the base class.
		MyBase.SetString(val, TableUtils.ReceiptDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptDateFieldValue(ByVal val As DateTime)

		MyBase.SetValue(New ColumnValue(val), TableUtils.ReceiptDateColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptDescriptionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ReceiptDescriptionColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetReceiptDescriptionFieldValue() As String
		Return MyBase.GetValue(TableUtils.ReceiptDescriptionColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptDescriptionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ReceiptDescriptionColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetReceiptDescriptionFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.ReceiptDescriptionColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetShipDateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ShipDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetShipDateFieldValue() As DateTime
		' DateTime cannot be Nothing. Read GetShipDateValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.ShipDateColumn).ToDateTime()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetShipDateFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ShipDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetShipDateFieldValue(ByVal val As String)
		' ShipDate text goes through SetString. Parsing and format rules are left to the base
		' class, as for ReceiptDate.
		MyBase.SetString(val, TableUtils.ShipDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetShipDateFieldValue(ByVal val As DateTime)

		MyBase.SetValue(New ColumnValue(val), TableUtils.ShipDateColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetShipToValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ShipToColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetShipToFieldValue() As String
		Return MyBase.GetValue(TableUtils.ShipToColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetShipToFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ShipToColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetShipToFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.ShipToColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetDeliveryDateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.DeliveryDateColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetDeliveryDateFieldValue() As DateTime
		' DateTime cannot be Nothing. Read GetDeliveryDateValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDeliveryDateFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.DeliveryDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDeliveryDateFieldValue(ByVal val As String)
		' DeliveryDate text goes through SetString. Parsing and format rules are left to the base
		' class, as for ReceiptDate.
		MyBase.SetString(val, TableUtils.DeliveryDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDeliveryDateFieldValue(ByVal val As DateTime)

		MyBase.SetValue(New ColumnValue(val), TableUtils.DeliveryDateColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetDelayValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.DelayColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetDelayFieldValue() As Int16
		' Int16 cannot be Nothing. Read GetDelayValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.DelayColumn).ToInt16()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDelayFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.DelayColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDelayFieldValue(ByVal val As String)
		' Delay is read as Int16, but the text is handed to SetString unchecked. A string such as
		' "40000" is beyond Int16.MaxValue (32767), and nothing here stops it.
		MyBase.SetString(val, TableUtils.DelayColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDelayFieldValue(ByVal val As Double)

		' Delay is read with ToInt16. A Double such as 2.5, or anything outside -32768 to 32767,
		' is stored unchanged and left to that conversion.
		MyBase.SetValue(New ColumnValue(val), TableUtils.DelayColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDelayFieldValue(ByVal val As Decimal)

		MyBase.SetValue(New ColumnValue(val), TableUtils.DelayColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetDelayFieldValue(ByVal val As Int64)

		' An Int64 like 70000 is far beyond Int16.MaxValue (32767). It is stored unchanged, and
		' GetDelayFieldValue's ToInt16 decides the result.
		MyBase.SetValue(New ColumnValue(val), TableUtils.DelayColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetLotNoValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.LotNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetLotNoFieldValue() As String
		Return MyBase.GetValue(TableUtils.LotNoColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetLotNoFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.LotNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetLotNoFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.LotNoColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetCompanyCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CompanyCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetCompanyCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.CompanyCodeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetCompanyCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CompanyCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetCompanyCodeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.CompanyCodeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetID0Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.ID0Column)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetID0FieldValue() As Int32
		' Int32 cannot be Nothing. Read GetID0Value to inspect an empty column.
		Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetID0FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ID0Column)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetID0FieldValue(ByVal val As String)
		' ID0 is read as Int32. Text goes through SetString, so number parsing is left to the base
		' class.
		MyBase.SetString(val, TableUtils.ID0Column)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetID0FieldValue(ByVal val As Double)

		' The Double is stored unrounded, while ID0 is read with ToInt32.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetID0FieldValue(ByVal val As Decimal)

		MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetID0FieldValue(ByVal val As Int64)

		' An Int64 beyond 2147483647 is stored unchanged, and the ID0 read converts it with
		' ToInt32.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetStockCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.StockCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetStockCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.StockCodeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetStockCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.StockCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetStockCodeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetVariantNoValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VariantNoColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetVariantNoFieldValue() As Int16
		' Int16 cannot be Nothing. Read GetVariantNoValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.VariantNoColumn).ToInt16()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantNoFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VariantNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantNoFieldValue(ByVal val As String)
		' VariantNo is read as Int16 (-32768 to 32767). Text goes through SetString with no range
		' check here.
		MyBase.SetString(val, TableUtils.VariantNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantNoFieldValue(ByVal val As Double)

		' VariantNo is read with ToInt16, so a Double like 3.5 or 50000 is left to that
		' conversion.
		MyBase.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantNoFieldValue(ByVal val As Decimal)

		MyBase.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantNoFieldValue(ByVal val As Int64)

		' An Int64 beyond the Int16 range (-32768 to 32767) is stored unchanged for VariantNo.
		MyBase.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPackageCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PackageCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPackageCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.PackageCodeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPackageCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PackageCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPackageCodeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.PackageCodeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPartListIDValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PartListIDColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPartListIDFieldValue() As Int32
		' Int32 cannot be Nothing. Read GetPartListIDValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.PartListIDColumn).ToInt32()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPartListIDFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PartListIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPartListIDFieldValue(ByVal val As String)
		' PartListID is read as Int32. Text goes through SetString, so number parsing is left to
		' the base class.
		MyBase.SetString(val, TableUtils.PartListIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPartListIDFieldValue(ByVal val As Double)

		' The Double is stored unrounded, while PartListID is read with ToInt32.
		MyBase.SetValue(New ColumnValue(val), TableUtils.PartListIDColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPartListIDFieldValue(ByVal val As Decimal)

		MyBase.SetValue(New ColumnValue(val), TableUtils.PartListIDColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPartListIDFieldValue(ByVal val As Int64)

		' An Int64 beyond 2147483647 is stored unchanged, and the PartListID read converts it with
		' ToInt32.
		MyBase.SetValue(New ColumnValue(val), TableUtils.PartListIDColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetQuantityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.QuantityColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetQuantityFieldValue() As Double
		' Double cannot be Nothing. Read GetQuantityValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.QuantityColumn).ToDouble()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetQuantityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.QuantityColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetQuantityFieldValue(ByVal val As String)
		' Quantity is read as Double. Text goes through SetString, so decimal separators and
		' parsing are left to the base class.
		MyBase.SetString(val, TableUtils.QuantityColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetQuantityFieldValue(ByVal val As Double)

		MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetQuantityFieldValue(ByVal val As Decimal)

		' Quantity is read back as Double. A Decimal such as 0.1 therefore returns as the nearest
		' binary double, not as an exact decimal.
		MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetQuantityFieldValue(ByVal val As Int64)

		' An Int64 quantity beyond 2^53 loses exactness when read back as Double.
		MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetLocationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.LocationColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetLocationFieldValue() As String
		Return MyBase.GetValue(TableUtils.LocationColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetLocationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.LocationColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetLocationFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.LocationColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.UnitCodeColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.UnitCodeColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.UnitCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitCodeFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitPriceValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.UnitPriceColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitPriceFieldValue() As Double
		' Double cannot be Nothing. Read GetUnitPriceValue to inspect an empty column.
		Return MyBase.GetValue(TableUtils.UnitPriceColumn).ToDouble()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitPriceFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.UnitPriceColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitPriceFieldValue(ByVal val As String)
		' UnitPrice is read as Double. Text goes through SetString, so decimal separators and
		' parsing are left to the base class.
		MyBase.SetString(val, TableUtils.UnitPriceColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitPriceFieldValue(ByVal val As Double)

		MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitPriceFieldValue(ByVal val As Decimal)

		' UnitPrice is read back as Double. A Decimal price such as 19.99 returns as the nearest
		' binary double, so sums of read-back prices can differ in the last digits from Decimal
		' sums.
		MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
	End Sub
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitPriceFieldValue(ByVal val As Int64)

		' An Int64 price is stored as given. Beyond 2^53 (9007199254740992), the Double read can
		' no longer hold every whole number exactly.
		MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetInventoryNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.InventoryNameColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetInventoryNameFieldValue() As String
		Return MyBase.GetValue(TableUtils.InventoryNameColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetInventoryNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.InventoryNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetInventoryNameFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPackageNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PackageNameColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetPackageNameFieldValue() As String
		Return MyBase.GetValue(TableUtils.PackageNameColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPackageNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PackageNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetPackageNameFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.PackageNameColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.UnitNameColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetUnitNameFieldValue() As String
		Return MyBase.GetValue(TableUtils.UnitNameColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.UnitNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetUnitNameFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.UnitNameColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetSupplierTitleValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.SupplierTitleColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetSupplierTitleFieldValue() As String
		Return MyBase.GetValue(TableUtils.SupplierTitleColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetSupplierTitleFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.SupplierTitleColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetSupplierTitleFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.SupplierTitleColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetCustomerTitleValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CustomerTitleColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetCustomerTitleFieldValue() As String
		Return MyBase.GetValue(TableUtils.CustomerTitleColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetCustomerTitleFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CustomerTitleColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetCustomerTitleFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerTitleColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetTypeNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TypeNameColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetTypeNameFieldValue() As String
		Return MyBase.GetValue(TableUtils.TypeNameColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetTypeNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.TypeNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetTypeNameFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.TypeNameColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetVariantDescriptionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VariantDescriptionColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetVariantDescriptionFieldValue() As String
		Return MyBase.GetValue(TableUtils.VariantDescriptionColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantDescriptionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VariantDescriptionColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetVariantDescriptionFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.VariantDescriptionColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWarehouseNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.WarehouseNameColumn)
	End Function
	
	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It works by retrieving the associated column value from the record and then
	''' returning the retrieved value.
	''' </summary>	
	Public Function GetWarehouseNameFieldValue() As String
		Return MyBase.GetValue(TableUtils.WarehouseNameColumn).ToString()
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWarehouseNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.WarehouseNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated field.
	''' It sets the associated column value in the record.
	''' </summary>	
	Public Sub SetWarehouseNameFieldValue(ByVal val As String)

		MyBase.SetValue(New ColumnValue(val), TableUtils.WarehouseNameColumn)
	End Sub
	
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ReceiptNoColumn">ReceiptNo</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Int32</value>
	Public Property ReceiptNo() As Int32
	
		' Retrieves Receipt No from database to this record.
		Get
			' Reads the same column with the same conversion as GetReceiptNoFieldValue. If the
			' column's type changes, this property, the getter methods and the setter overloads
			' must change together.
			Return Me.GetValue(TableUtils.ReceiptNoColumn).ToInt32()
		End Get
		
		Set(ByVal value As Int32)
			
			' Accepts only Int32, so unlike the Double, Decimal and Int64 overloads it cannot
			' store a value that the ToInt32 read would have to narrow.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ReceiptNoColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.WaybillNoColumn">WaybillNo</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property WaybillNo() As String
		Get
			Return Me.GetValue(TableUtils.WaybillNoColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			' Wraps the text in a ColumnValue, exactly like SetWaybillNoFieldValue(String), so
			' both paths store the same value.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.WaybillNoColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.WarehouseCodeColumn">WarehouseCode</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property WarehouseCode() As String
		Get
			Return Me.GetValue(TableUtils.WarehouseCodeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.WarehouseCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.TransactionTypeColumn">TransactionType</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property TransactionType() As String
		Get
			Return Me.GetValue(TableUtils.TransactionTypeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.TransactionTypeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ReceiptDateColumn">ReceiptDate</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>DateTime</value>
	Public Property ReceiptDate() As DateTime
		Get
			' DateTime cannot be Nothing. Use GetReceiptDateValue when an empty column must be
			' told apart from a real date.
			Return Me.GetValue(TableUtils.ReceiptDateColumn).ToDateTime()
		End Get
		
		Set(ByVal value As DateTime)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ReceiptDateColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ReceiptDescriptionColumn">ReceiptDescription</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property ReceiptDescription() As String
		Get
			Return Me.GetValue(TableUtils.ReceiptDescriptionColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ReceiptDescriptionColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ShipDateColumn">ShipDate</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>DateTime</value>
	Public Property ShipDate() As DateTime
		Get
			' DateTime cannot be Nothing. Use GetShipDateValue to detect an empty column.
			Return Me.GetValue(TableUtils.ShipDateColumn).ToDateTime()
		End Get
		
		Set(ByVal value As DateTime)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ShipDateColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ShipToColumn">ShipTo</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property ShipTo() As String
		Get
			Return Me.GetValue(TableUtils.ShipToColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ShipToColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.DeliveryDateColumn">DeliveryDate</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>DateTime</value>
	Public Property DeliveryDate() As DateTime
		Get
			' DateTime cannot be Nothing. Use GetDeliveryDateValue to detect an empty column.
			Return Me.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
		End Get
		
		Set(ByVal value As DateTime)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.DeliveryDateColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.DelayColumn">Delay</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Int16</value>
	Public Property Delay() As Int16
		Get
			Return Me.GetValue(TableUtils.DelayColumn).ToInt16()
		End Get
		
		Set(ByVal value As Int16)
			' Accepts only Int16 (-32768 to 32767), the same type GetDelayFieldValue reads back.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.DelayColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.LotNoColumn">LotNo</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property LotNo() As String
		Get
			Return Me.GetValue(TableUtils.LotNoColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.LotNoColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.CompanyCodeColumn">CompanyCode</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property CompanyCode() As String
		Get
			Return Me.GetValue(TableUtils.CompanyCodeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.CompanyCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.ID0Column">ID0</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Int32</value>
	Public Property ID0() As Int32
		Get
			Return Me.GetValue(TableUtils.ID0Column).ToInt32()
		End Get
		
		Set(ByVal value As Int32)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.ID0Column)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.StockCodeColumn">StockCode</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property StockCode() As String
		Get
			Return Me.GetValue(TableUtils.StockCodeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.StockCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.VariantNoColumn">VariantNo</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Int16</value>
	Public Property VariantNo() As Int16
		Get
			Return Me.GetValue(TableUtils.VariantNoColumn).ToInt16()
		End Get
		
		Set(ByVal value As Int16)
			' Accepts only Int16, matching the ToInt16 read of VariantNo.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.VariantNoColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.PackageCodeColumn">PackageCode</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property PackageCode() As String
		Get
			Return Me.GetValue(TableUtils.PackageCodeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.PackageCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.PartListIDColumn">PartListID</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Int32</value>
	Public Property PartListID() As Int32
		Get
			Return Me.GetValue(TableUtils.PartListIDColumn).ToInt32()
		End Get
		
		Set(ByVal value As Int32)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.PartListIDColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.QuantityColumn">Quantity</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Double</value>
	Public Property Quantity() As Double
		Get
			Return Me.GetValue(TableUtils.QuantityColumn).ToDouble()
		End Get
		
		Set(ByVal value As Double)
			' Stores the Double as given, the same way SetQuantityFieldValue(Double) does.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.QuantityColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.LocationColumn">Location</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property Location() As String
		Get
			Return Me.GetValue(TableUtils.LocationColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.LocationColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.UnitCodeColumn">UnitCode</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property UnitCode() As String
		Get
			Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.UnitCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.UnitPriceColumn">UnitPrice</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>Double</value>
	Public Property UnitPrice() As Double
		Get
			Return Me.GetValue(TableUtils.UnitPriceColumn).ToDouble()
		End Get
		
		Set(ByVal value As Double)
			' Stores the Double as given, the same way SetUnitPriceFieldValue(Double) does.
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.UnitPriceColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.InventoryNameColumn">InventoryName</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property InventoryName() As String
		Get
			Return Me.GetValue(TableUtils.InventoryNameColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.InventoryNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.PackageNameColumn">PackageName</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property PackageName() As String
		Get
			Return Me.GetValue(TableUtils.PackageNameColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.PackageNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.UnitNameColumn">UnitName</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property UnitName() As String
		Get
			Return Me.GetValue(TableUtils.UnitNameColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.UnitNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.SupplierTitleColumn">SupplierTitle</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property SupplierTitle() As String
		Get
			Return Me.GetValue(TableUtils.SupplierTitleColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.SupplierTitleColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.CustomerTitleColumn">CustomerTitle</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property CustomerTitle() As String
		Get
			Return Me.GetValue(TableUtils.CustomerTitleColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.CustomerTitleColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.TypeNameColumn">TypeName</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property TypeName() As String
		Get
			Return Me.GetValue(TableUtils.TypeNameColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.TypeNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.VariantDescriptionColumn">VariantDescription</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property VariantDescription() As String
		Get
			Return Me.GetValue(TableUtils.VariantDescriptionColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.VariantDescriptionColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience method that provides direct access to the 
	''' <see cref="WarehouseReceiptsView.WarehouseNameColumn">WarehouseName</see> column value.
	''' It uses the <see cref="T:BaseClasses.Data.BaseRecord.GetValue">GetValue</see> method of the base class to
	''' retrieve the <see cref="T:BaseClasses.Data.ColumnValue">ColumnValue</see> object for the column and returns the
	''' associated column value. This value may be retrieved from the database if it is
	''' not already present in the record.
	''' </summary>
	''' <value>String</value>
	Public Property WarehouseName() As String
		Get
			Return Me.GetValue(TableUtils.WarehouseNameColumn).ToString()
		End Get
		
		Set(ByVal value As String)
			Dim cv As New ColumnValue(value)
			Me.SetValue(cv, TableUtils.WarehouseNameColumn)
		End Set
	End Property
		
		
End Class


End Namespace
