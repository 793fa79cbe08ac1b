' Gives callers typed access to the columns of a keyless record whose column definitions come from
' the shared SalesOrdersView instance. Every accessor takes the same path: it looks up a column
' object on TableUtils and passes it to the base class GetValue, SetValue or SetString, so all
' values live in the base record and this class keeps no per-instance state. For each column there
' is a method returning the raw ColumnValue, a method converting it to Integer, Double, DateTime
' or String, a set of Set...FieldValue overloads, and a read-write property pairing the typed
' conversion with a ColumnValue-wrapping setter. Text written to numeric or date columns is routed
' through SetString, while text for string columns is wrapped in a ColumnValue and stored through
' SetValue. Both constructors are protected and pass TableUtils to the base, so a record is bound
' to this table definition before any accessor can run.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System


#End Region

  
Namespace Business
  
#Region "SalesOrdersRecord Class"

	''' <summary>
	''' The generated superclass for the <see cref="SalesOrdersRecord"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the
	''' methods of the <see cref="SalesOrdersView"></see> class.
	''' </remarks>
	''' <seealso cref="SalesOrdersView"></seealso>
	''' <seealso cref="SalesOrdersRecord"></seealso>
	
  Public Class BaseSalesOrdersRecord
    Inherits KeylessRecord

    ''' <summary>
    ''' Shared and read-only, so every record of this class resolves its columns against the one
    ''' SalesOrdersView.Instance object; as a shared field it is initialised before either
    ''' constructor runs and hands it to the base class.
    ''' </summary>
    Public Shared ReadOnly TableUtils As SalesOrdersView = SalesOrdersView.Instance

#Region "Constructors"

    ''' <summary>
    ''' Starts a record bound only to the table definition; no column is assigned here, so each
    ''' field keeps whatever the base class starts it with until one of the setters below is called.
    ''' </summary>
    Protected Sub New()
      MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Wraps an existing KeylessRecord, passing TableUtils alongside it so that the accessors below
    ''' read and write that record's values through this table's column objects.
    ''' </summary>
    Protected Sub New(ByVal record as KeylessRecord)
      MyBase.New(record, TableUtils)
    End Sub

#End Region

#Region "Field Setters"
'////////////////////////////////////////////////////////////////////////////////////////////////////
'// These routines set the value of field in the database without doing any real data validation.   //
'////////////////////////////////////////////////////////////////////////////////////////////////////

    ''' <summary>
    ''' This function returns the value in a format that can be used in the database.
    ''' </summary>
    Public Function GetID0Value() as ColumnValue
      ' Returns the stored ColumnValue without conversion, for callers that need to inspect it or
      ' pass it on before the Integer conversion that GetID0FieldValue applies.
      return MyBase.GetValue(TableUtils.ID0Column)
    End Function

    Public Function GetID0FieldValue() as Integer
      ' Converts with ToInt32, so the result is an Integer whichever overload stored the value; a
      ' Long or Double written below can only be represented in this result when it lies between
      ' -2,147,483,648 and 2,147,483,647.
      return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
    End Function

    Public Sub SetID0FieldValue(ByVal val as ColumnValue)
      ' Hands the ColumnValue to the base class with no conversion, which suits copying a value
      ' read from another record's raw getter into this column.
      MyBase.SetValue(val, TableUtils.ID0Column)
    End Sub

    Public Sub SetID0FieldValue(ByVal val As String)
      ' Text is not converted here; it is handed to SetString together with the column, so turning
      ' the string into the column's numeric value is left to the base class, a step the typed
      ' overloads below do not need.
      MyBase.SetString(val, TableUtils.ID0Column)
    End Sub

    Public Sub SetID0FieldValue(ByVal val As Double)
      ' None of the numeric overloads narrows its argument to Integer before storing it; narrowing
      ' to Integer happens only on read, through ToInt32.
      MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
    End Sub

    Public Sub SetID0FieldValue(ByVal val As Decimal)
      ' Accepting Decimal lets callers holding Decimal amounts pass them without an explicit
      ' conversion, which Option Strict On would otherwise require for a narrowing to Integer.
      MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
    End Sub

    Public Sub SetID0FieldValue(ByVal val As Long)
      ' The Long overload likewise spares the caller a CInt; under Option Strict On a Long
      ' argument cannot be passed where an Integer parameter is expected.
      MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
    End Sub

    Public Function GetOrderNoValue() as ColumnValue
      ' Raw form of the order number, for callers that want the ColumnValue rather than its String
      ' conversion.
      return MyBase.GetValue(TableUtils.OrderNoColumn)
    End Function

    Public Function GetOrderNoFieldValue() as String
      ' Reads through ToString, so the caller always receives a String; what an unset value turns
      ' into is decided by ColumnValue.ToString.
      return MyBase.GetValue(TableUtils.OrderNoColumn).ToString()
    End Function

    Public Sub SetOrderNoFieldValue(ByVal val as ColumnValue)
      ' Stores a ColumnValue read elsewhere as it stands, with no conversion.
      MyBase.SetValue(val, TableUtils.OrderNoColumn)
    End Sub

    Public Sub SetOrderNoFieldValue(ByVal val As String)
      ' For text columns the string already has the column's type, so it is wrapped in a
      ' ColumnValue and stored through SetValue rather than through SetString as numeric and date
      ' columns do.
      MyBase.SetValue(New ColumnValue(val), TableUtils.OrderNoColumn)
    End Sub

    Public Function GetSalesOfferNoValue() as ColumnValue
      ' Same shape as the order number accessors: the raw value here, its String conversion in the
      ' next method, and two setters that both end in SetValue.
      return MyBase.GetValue(TableUtils.SalesOfferNoColumn)
    End Function

    Public Function GetSalesOfferNoFieldValue() as String
      ' Converted with ToString like every other text column in this class.
      return MyBase.GetValue(TableUtils.SalesOfferNoColumn).ToString()
    End Function

    Public Sub SetSalesOfferNoFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.SalesOfferNoColumn)
    End Sub

    Public Sub SetSalesOfferNoFieldValue(ByVal val As String)
      ' Wrapped directly in a ColumnValue; a string written here is read back unchanged by
      ' GetSalesOfferNoFieldValue, since both sides use the same column object.
      MyBase.SetValue(New ColumnValue(val), TableUtils.SalesOfferNoColumn)
    End Sub

    Public Function GetCustomerTitleValue() as ColumnValue
      ' Raw value of the customer title column, returned without conversion.
      return MyBase.GetValue(TableUtils.CustomerTitleColumn)
    End Function

    Public Function GetCustomerTitleFieldValue() as String
      return MyBase.GetValue(TableUtils.CustomerTitleColumn).ToString()
    End Function

    Public Sub SetCustomerTitleFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.CustomerTitleColumn)
    End Sub

    Public Sub SetCustomerTitleFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerTitleColumn)
    End Sub

    Public Function GetCustomerCodeValue() as ColumnValue
      ' Raw value of the customer code column, returned without conversion.
      return MyBase.GetValue(TableUtils.CustomerCodeColumn)
    End Function

    Public Function GetCustomerCodeFieldValue() as String
      return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
    End Function

    Public Sub SetCustomerCodeFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.CustomerCodeColumn)
    End Sub

    Public Sub SetCustomerCodeFieldValue(ByVal val As String)
      ' Text columns offer only the ColumnValue and String setters, because the String overload
      ' already matches the column's type.
      MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
    End Sub

    Public Function GetSalesRepresentativeValue() as ColumnValue
      ' Raw value of the sales representative column.
      return MyBase.GetValue(TableUtils.SalesRepresentativeColumn)
    End Function

    Public Function GetSalesRepresentativeFieldValue() as String
      return MyBase.GetValue(TableUtils.SalesRepresentativeColumn).ToString()
    End Function

    Public Sub SetSalesRepresentativeFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.SalesRepresentativeColumn)
    End Sub

    Public Sub SetSalesRepresentativeFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.SalesRepresentativeColumn)
    End Sub

    Public Function GetCustomerContactValue() as ColumnValue
      ' Raw value of the customer contact column.
      return MyBase.GetValue(TableUtils.CustomerContactColumn)
    End Function

    Public Function GetCustomerContactFieldValue() as String
      return MyBase.GetValue(TableUtils.CustomerContactColumn).ToString()
    End Function

    Public Sub SetCustomerContactFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.CustomerContactColumn)
    End Sub

    Public Sub SetCustomerContactFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerContactColumn)
    End Sub

    Public Function GetShipDateValue() as ColumnValue
      ' Date columns return their stored value unconverted here; GetShipDateFieldValue below
      ' applies ToDateTime.
      return MyBase.GetValue(TableUtils.ShipDateColumn)
    End Function

    Public Function GetShipDateFieldValue() as System.DateTime
      ' ToDateTime yields a System.DateTime, a value type, so this method never returns Nothing;
      ' how an unset date is represented is left to ColumnValue.
      return MyBase.GetValue(TableUtils.ShipDateColumn).ToDateTime()
    End Function

    Public Sub SetShipDateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.ShipDateColumn)
    End Sub

    Public Sub SetShipDateFieldValue(ByVal val As String)
      ' Date text goes through SetString like numeric text, so the base class receives the string
      ' and the column together; use the DateTime overload when a parsed date is already at hand.
      MyBase.SetString(val, TableUtils.ShipDateColumn)
    End Sub

    Public Sub SetShipDateFieldValue(ByVal val As System.DateTime)
      ' A DateTime is wrapped directly in a ColumnValue, bypassing the text path.
      MyBase.SetValue(New ColumnValue(val), TableUtils.ShipDateColumn)
    End Sub

    Public Function GetFOBValue() as ColumnValue
      ' Raw value of the FOB column, returned without conversion.
      return MyBase.GetValue(TableUtils.FOBColumn)
    End Function

    Public Function GetFOBFieldValue() as String
      return MyBase.GetValue(TableUtils.FOBColumn).ToString()
    End Function

    Public Sub SetFOBFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.FOBColumn)
    End Sub

    Public Sub SetFOBFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.FOBColumn)
    End Sub

    Public Function GetCurrencyValue() as ColumnValue
      ' This column is separate from ItemCurrency further down; writing one leaves the other as it
      ' was, because each accessor addresses its own column object.
      return MyBase.GetValue(TableUtils.CurrencyColumn)
    End Function

    Public Function GetCurrencyFieldValue() as String
      return MyBase.GetValue(TableUtils.CurrencyColumn).ToString()
    End Function

    Public Sub SetCurrencyFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.CurrencyColumn)
    End Sub

    Public Sub SetCurrencyFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.CurrencyColumn)
    End Sub

    Public Function GetCurrencyDateValue() as ColumnValue
      ' Raw value of the currency date column, converted to DateTime only by the next method.
      return MyBase.GetValue(TableUtils.CurrencyDateColumn)
    End Function

    Public Function GetCurrencyDateFieldValue() as System.DateTime
      return MyBase.GetValue(TableUtils.CurrencyDateColumn).ToDateTime()
    End Function

    Public Sub SetCurrencyDateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.CurrencyDateColumn)
    End Sub

    Public Sub SetCurrencyDateFieldValue(ByVal val As String)
      ' Date text is passed to SetString, the same route taken by the other date columns.
      MyBase.SetString(val, TableUtils.CurrencyDateColumn)
    End Sub

    Public Sub SetCurrencyDateFieldValue(ByVal val As System.DateTime)
      MyBase.SetValue(New ColumnValue(val), TableUtils.CurrencyDateColumn)
    End Sub

    Public Function GetSubTotalValue() as ColumnValue
      ' Monetary columns are exposed as Double rather than Decimal, both here and in the matching
      ' property.
      return MyBase.GetValue(TableUtils.SubTotalColumn)
    End Function

    Public Function GetSubTotalFieldValue() as Double
      return MyBase.GetValue(TableUtils.SubTotalColumn).ToDouble()
    End Function

    Public Sub SetSubTotalFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.SubTotalColumn)
    End Sub

    Public Sub SetSubTotalFieldValue(ByVal val As String)
      ' Numeric text goes to SetString, so this overload accepts strings the Double overload could
      ' not take without the caller parsing them first.
      MyBase.SetString(val, TableUtils.SubTotalColumn)
    End Sub

    Public Sub SetSubTotalFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.SubTotalColumn)
    End Sub

    Public Sub SetSubTotalFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.SubTotalColumn)
    End Sub

    Public Sub SetSubTotalFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.SubTotalColumn)
    End Sub

    Public Function GetFreightTotalValue() as ColumnValue
      ' Raw value of the freight total column.
      return MyBase.GetValue(TableUtils.FreightTotalColumn)
    End Function

    Public Function GetFreightTotalFieldValue() as Double
      return MyBase.GetValue(TableUtils.FreightTotalColumn).ToDouble()
    End Function

    Public Sub SetFreightTotalFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.FreightTotalColumn)
    End Sub

    Public Sub SetFreightTotalFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.FreightTotalColumn)
    End Sub

    Public Sub SetFreightTotalFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.FreightTotalColumn)
    End Sub

    Public Sub SetFreightTotalFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.FreightTotalColumn)
    End Sub

    Public Sub SetFreightTotalFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.FreightTotalColumn)
    End Sub

    Public Function GetOtherTotalValue() as ColumnValue
      ' Raw value of the other total column.
      return MyBase.GetValue(TableUtils.OtherTotalColumn)
    End Function

    Public Function GetOtherTotalFieldValue() as Double
      return MyBase.GetValue(TableUtils.OtherTotalColumn).ToDouble()
    End Function

    Public Sub SetOtherTotalFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.OtherTotalColumn)
    End Sub

    Public Sub SetOtherTotalFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.OtherTotalColumn)
    End Sub

    Public Sub SetOtherTotalFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.OtherTotalColumn)
    End Sub

    Public Sub SetOtherTotalFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.OtherTotalColumn)
    End Sub

    Public Sub SetOtherTotalFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.OtherTotalColumn)
    End Sub

    Public Function GetGrandTotalValue() as ColumnValue
      ' Nothing in this class derives the grand total from SubTotal, FreightTotal and OtherTotal;
      ' a caller that changes any of those must set this column as well if it is meant to stay in
      ' step.
      return MyBase.GetValue(TableUtils.GrandTotalColumn)
    End Function

    Public Function GetGrandTotalFieldValue() as Double
      ' Returns the stored grand total converted to Double, not a sum computed from other columns.
      return MyBase.GetValue(TableUtils.GrandTotalColumn).ToDouble()
    End Function

    Public Sub SetGrandTotalFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.GrandTotalColumn)
    End Sub

    Public Sub SetGrandTotalFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.GrandTotalColumn)
    End Sub

    Public Sub SetGrandTotalFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.GrandTotalColumn)
    End Sub

    Public Sub SetGrandTotalFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.GrandTotalColumn)
    End Sub

    Public Sub SetGrandTotalFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.GrandTotalColumn)
    End Sub

    Public Function GetStatusValue() as ColumnValue
      ' Raw value of the status column; no set of allowed values is enforced by these accessors.
      return MyBase.GetValue(TableUtils.StatusColumn)
    End Function

    Public Function GetStatusFieldValue() as String
      return MyBase.GetValue(TableUtils.StatusColumn).ToString()
    End Function

    Public Sub SetStatusFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.StatusColumn)
    End Sub

    Public Sub SetStatusFieldValue(ByVal val As String)
      ' Any string is accepted and wrapped as given; no check against a list of status values
      ' happens here.
      MyBase.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
    End Sub

    Public Function GetDeliveryDateValue() as ColumnValue
      ' Raw value of the delivery date column.
      return MyBase.GetValue(TableUtils.DeliveryDateColumn)
    End Function

    Public Function GetDeliveryDateFieldValue() as System.DateTime
      return MyBase.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
    End Function

    Public Sub SetDeliveryDateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.DeliveryDateColumn)
    End Sub

    Public Sub SetDeliveryDateFieldValue(ByVal val As String)
      ' Delivery date text takes the SetString route like the other date columns.
      MyBase.SetString(val, TableUtils.DeliveryDateColumn)
    End Sub

    Public Sub SetDeliveryDateFieldValue(ByVal val As System.DateTime)
      MyBase.SetValue(New ColumnValue(val), TableUtils.DeliveryDateColumn)
    End Sub

    Public Function GetProductCodeValue() as ColumnValue
      ' Raw value of the product code column.
      return MyBase.GetValue(TableUtils.ProductCodeColumn)
    End Function

    Public Function GetProductCodeFieldValue() as String
      return MyBase.GetValue(TableUtils.ProductCodeColumn).ToString()
    End Function

    Public Sub SetProductCodeFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.ProductCodeColumn)
    End Sub

    Public Sub SetProductCodeFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
    End Sub

    Public Function GetQuantityValue() as ColumnValue
      return MyBase.GetValue(TableUtils.QuantityColumn)
    End Function

    Public Function GetQuantityFieldValue() as Double
      return MyBase.GetValue(TableUtils.QuantityColumn).ToDouble()
    End Function

    Public Sub SetQuantityFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.QuantityColumn)
    End Sub

    Public Sub SetQuantityFieldValue(ByVal val As String)
      ' Quantity text is handed to SetString, leaving its conversion to a number to the base
      ' class.
      MyBase.SetString(val, TableUtils.QuantityColumn)
    End Sub

    Public Sub SetQuantityFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
    End Sub

    Public Sub SetQuantityFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
    End Sub

    Public Sub SetQuantityFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
    End Sub

    Public Function GetUnitCodeValue() as ColumnValue
      ' Raw value of the unit code column.
      return MyBase.GetValue(TableUtils.UnitCodeColumn)
    End Function

    Public Function GetUnitCodeFieldValue() as String
      return MyBase.GetValue(TableUtils.UnitCodeColumn).ToString()
    End Function

    Public Sub SetUnitCodeFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.UnitCodeColumn)
    End Sub

    Public Sub SetUnitCodeFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
    End Sub

    Public Function GetItemCurrencyValue() as ColumnValue
      ' Raw value of the item currency column, held apart from the Currency column above.
      return MyBase.GetValue(TableUtils.ItemCurrencyColumn)
    End Function

    Public Function GetItemCurrencyFieldValue() as String
      return MyBase.GetValue(TableUtils.ItemCurrencyColumn).ToString()
    End Function

    Public Sub SetItemCurrencyFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.ItemCurrencyColumn)
    End Sub

    Public Sub SetItemCurrencyFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.ItemCurrencyColumn)
    End Sub

    Public Function GetUnitPriceValue() as ColumnValue
      ' Raw value of the unit price column.
      return MyBase.GetValue(TableUtils.UnitPriceColumn)
    End Function

    Public Function GetUnitPriceFieldValue() as Double
      return MyBase.GetValue(TableUtils.UnitPriceColumn).ToDouble()
    End Function

    Public Sub SetUnitPriceFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.UnitPriceColumn)
    End Sub

    Public Sub SetUnitPriceFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.UnitPriceColumn)
    End Sub

    Public Sub SetUnitPriceFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
    End Sub

    Public Sub SetUnitPriceFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
    End Sub

    Public Sub SetUnitPriceFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
    End Sub

    Public Function GetTotalValue() as ColumnValue
      ' The line total is not derived here from Quantity and UnitPrice; for example Quantity 3
      ' with UnitPrice 4.5 leaves Total as it was unless 13.5 is set explicitly.
      return MyBase.GetValue(TableUtils.TotalColumn)
    End Function

    Public Function GetTotalFieldValue() as Double
      ' Returns whatever total was last stored, converted to Double.
      return MyBase.GetValue(TableUtils.TotalColumn).ToDouble()
    End Function

    Public Sub SetTotalFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.TotalColumn)
    End Sub

    Public Sub SetTotalFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.TotalColumn)
    End Sub

    Public Sub SetTotalFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TotalColumn)
    End Sub

    Public Sub SetTotalFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TotalColumn)
    End Sub

    Public Sub SetTotalFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TotalColumn)
    End Sub

    Public Function GetProductNameValue() as ColumnValue
      ' Raw value of the product name column.
      return MyBase.GetValue(TableUtils.ProductNameColumn)
    End Function

    Public Function GetProductNameFieldValue() as String
      return MyBase.GetValue(TableUtils.ProductNameColumn).ToString()
    End Function

    Public Sub SetProductNameFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.ProductNameColumn)
    End Sub

    Public Sub SetProductNameFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
    End Sub

    Public Function GetStockCodeValue() as ColumnValue
      ' Raw value of the stock code column.
      return MyBase.GetValue(TableUtils.StockCodeColumn)
    End Function

    Public Function GetStockCodeFieldValue() as String
      return MyBase.GetValue(TableUtils.StockCodeColumn).ToString()
    End Function

    Public Sub SetStockCodeFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.StockCodeColumn)
    End Sub

    Public Sub SetStockCodeFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
    End Sub

    Public Function GetPackageNameValue() as ColumnValue
      ' Raw value of the package name column.
      return MyBase.GetValue(TableUtils.PackageNameColumn)
    End Function

    Public Function GetPackageNameFieldValue() as String
      return MyBase.GetValue(TableUtils.PackageNameColumn).ToString()
    End Function

    Public Sub SetPackageNameFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.PackageNameColumn)
    End Sub

    Public Sub SetPackageNameFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.PackageNameColumn)
    End Sub

    Public Function GetVariantNameValue() as ColumnValue
      ' Raw value of the variant name column.
      return MyBase.GetValue(TableUtils.VariantNameColumn)
    End Function

    Public Function GetVariantNameFieldValue() as String
      return MyBase.GetValue(TableUtils.VariantNameColumn).ToString()
    End Function

    Public Sub SetVariantNameFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.VariantNameColumn)
    End Sub

    Public Sub SetVariantNameFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.VariantNameColumn)
    End Sub

    Public Function GetPaymentMethodValue() as ColumnValue
      ' Raw value of the payment method column.
      return MyBase.GetValue(TableUtils.PaymentMethodColumn)
    End Function

    Public Function GetPaymentMethodFieldValue() as String
      return MyBase.GetValue(TableUtils.PaymentMethodColumn).ToString()
    End Function

    Public Sub SetPaymentMethodFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.PaymentMethodColumn)
    End Sub

    Public Sub SetPaymentMethodFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.PaymentMethodColumn)
    End Sub

    Public Function GetTermsDescriptionValue() as ColumnValue
      ' Raw value of the terms description column.
      return MyBase.GetValue(TableUtils.TermsDescriptionColumn)
    End Function

    Public Function GetTermsDescriptionFieldValue() as String
      return MyBase.GetValue(TableUtils.TermsDescriptionColumn).ToString()
    End Function

    Public Sub SetTermsDescriptionFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.TermsDescriptionColumn)
    End Sub

    Public Sub SetTermsDescriptionFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TermsDescriptionColumn)
    End Sub

    Public Function GetOrderDateValue() as ColumnValue
      ' Raw value of the order date column, left unconverted for callers that need the
      ' ColumnValue.
      return MyBase.GetValue(TableUtils.OrderDateColumn)
    End Function

    Public Function GetOrderDateFieldValue() as System.DateTime
      ' Converted with ToDateTime, so the caller receives a DateTime value, never Nothing.
      return MyBase.GetValue(TableUtils.OrderDateColumn).ToDateTime()
    End Function

    Public Sub SetOrderDateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.OrderDateColumn)
    End Sub

    Public Sub SetOrderDateFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.OrderDateColumn)
    End Sub

    Public Sub SetOrderDateFieldValue(ByVal val As System.DateTime)
      MyBase.SetValue(New ColumnValue(val), TableUtils.OrderDateColumn)
    End Sub

    Public Function GetDiscountRateValue() as ColumnValue
      ' Rates are read and written as plain Doubles with no range check here, so both 15 and 0.15
      ' are accepted and passed to the base unchanged; which scale is meant cannot be told from
      ' these accessors.
      return MyBase.GetValue(TableUtils.DiscountRateColumn)
    End Function

    Public Function GetDiscountRateFieldValue() as Double
      return MyBase.GetValue(TableUtils.DiscountRateColumn).ToDouble()
    End Function

    Public Sub SetDiscountRateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.DiscountRateColumn)
    End Sub

    Public Sub SetDiscountRateFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.DiscountRateColumn)
    End Sub

    Public Sub SetDiscountRateFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.DiscountRateColumn)
    End Sub

    Public Sub SetDiscountRateFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.DiscountRateColumn)
    End Sub

    Public Sub SetDiscountRateFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.DiscountRateColumn)
    End Sub

    Public Function GetTaxRateValue() as ColumnValue
      ' Same unchecked Double handling as the discount rate: no bounds are applied on either read
      ' or write.
      return MyBase.GetValue(TableUtils.TaxRateColumn)
    End Function

    Public Function GetTaxRateFieldValue() as Double
      return MyBase.GetValue(TableUtils.TaxRateColumn).ToDouble()
    End Function

    Public Sub SetTaxRateFieldValue(ByVal val as ColumnValue)
      MyBase.SetValue(val, TableUtils.TaxRateColumn)
    End Sub

    Public Sub SetTaxRateFieldValue(ByVal val As String)
      MyBase.SetString(val, TableUtils.TaxRateColumn)
    End Sub

    Public Sub SetTaxRateFieldValue(ByVal val As Double)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TaxRateColumn)
    End Sub

    Public Sub SetTaxRateFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TaxRateColumn)
    End Sub

    Public Sub SetTaxRateFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.TaxRateColumn)
    End Sub

#End Region

#Region "Field Getters"
'////////////////////////////////////////////////////////////////////////////////////////////////////
'// These routines returns the value of field in the database without doing any real data validation.
'////////////////////////////////////////////////////////////////////////////////////////////////////

    Public Property ID0 As Integer 
      Get
        ' Uses the same ToInt32 conversion as GetID0FieldValue, so the property and the method
        ' return the same Integer for the same stored value.
        Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
      End Get
      Set(ByVal val As Integer)
        ' The property setter takes only Integer, so a Long, Double or Decimal must be converted
        ' by the caller or passed through one of the SetID0FieldValue overloads instead.
        MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
      End Set
  
    End Property

    ''' <summary>
    ''' Reading matches GetOrderNoFieldValue and writing matches the String overload of
    ''' SetOrderNoFieldValue, since both make the same base call with the same column.
    ''' </summary>
    Public Property OrderNo As String 
      Get
        Return MyBase.GetValue(TableUtils.OrderNoColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.OrderNoColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Property form of the sales offer number accessors; both directions use the SalesOfferNo
    ''' column object from TableUtils.
    ''' </summary>
    Public Property SalesOfferNo As String 
      Get
        Return MyBase.GetValue(TableUtils.SalesOfferNoColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.SalesOfferNoColumn)
      End Set
  
    End Property

    Public Property CustomerTitle As String 
      Get
        Return MyBase.GetValue(TableUtils.CustomerTitleColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerTitleColumn)
      End Set
  
    End Property

    Public Property CustomerCode As String 
      Get
        Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Reads through ToString and writes by wrapping the string, like every text property in this
    ''' class.
    ''' </summary>
    Public Property SalesRepresentative As String 
      Get
        Return MyBase.GetValue(TableUtils.SalesRepresentativeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.SalesRepresentativeColumn)
      End Set
  
    End Property

    Public Property CustomerContact As String 
      Get
        Return MyBase.GetValue(TableUtils.CustomerContactColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerContactColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' The setter always wraps a DateTime; there is no text path here, so a date held as a string
    ''' must go through SetShipDateFieldValue(String).
    ''' </summary>
    Public Property ShipDate As System.DateTime 
      Get
        Return MyBase.GetValue(TableUtils.ShipDateColumn).ToDateTime()
      End Get
      Set(ByVal val As System.DateTime)
        MyBase.SetValue(New ColumnValue(val), TableUtils.ShipDateColumn)
      End Set
  
    End Property

    Public Property FOB As String 
      Get
        Return MyBase.GetValue(TableUtils.FOBColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.FOBColumn)
      End Set
  
    End Property

    Public Property Currency As String 
      Get
        Return MyBase.GetValue(TableUtils.CurrencyColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.CurrencyColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Date property: ToDateTime on read, a new ColumnValue on write.
    ''' </summary>
    Public Property CurrencyDate As System.DateTime 
      Get
        Return MyBase.GetValue(TableUtils.CurrencyDateColumn).ToDateTime()
      End Get
      Set(ByVal val As System.DateTime)
        MyBase.SetValue(New ColumnValue(val), TableUtils.CurrencyDateColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' The setter accepts only Double; Decimal or Long amounts go through the SetSubTotalFieldValue
    ''' overloads to avoid an explicit conversion under Option Strict On.
    ''' </summary>
    Public Property SubTotal As Double 
      Get
        Return MyBase.GetValue(TableUtils.SubTotalColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.SubTotalColumn)
      End Set
  
    End Property

    Public Property FreightTotal As Double 
      Get
        Return MyBase.GetValue(TableUtils.FreightTotalColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.FreightTotalColumn)
      End Set
  
    End Property

    Public Property OtherTotal As Double 
      Get
        Return MyBase.GetValue(TableUtils.OtherTotalColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.OtherTotalColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Assigning this property stores the given Double only; the other amount columns are left
    ''' untouched.
    ''' </summary>
    Public Property GrandTotal As Double 
      Get
        Return MyBase.GetValue(TableUtils.GrandTotalColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.GrandTotalColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Same unchecked String handling as SetStatusFieldValue: any text is stored.
    ''' </summary>
    Public Property Status As String 
      Get
        Return MyBase.GetValue(TableUtils.StatusColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Date property for the delivery date; string input is not accepted here.
    ''' </summary>
    Public Property DeliveryDate As System.DateTime 
      Get
        Return MyBase.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
      End Get
      Set(ByVal val As System.DateTime)
        MyBase.SetValue(New ColumnValue(val), TableUtils.DeliveryDateColumn)
      End Set
  
    End Property

    Public Property ProductCode As String 
      Get
        Return MyBase.GetValue(TableUtils.ProductCodeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
      End Set
  
    End Property

    Public Property Quantity As Double 
      Get
        Return MyBase.GetValue(TableUtils.QuantityColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.QuantityColumn)
      End Set
  
    End Property

    Public Property UnitCode As String 
      Get
        Return MyBase.GetValue(TableUtils.UnitCodeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Writes only the ItemCurrency column; Currency above is a separate property with its own
    ''' column object.
    ''' </summary>
    Public Property ItemCurrency As String 
      Get
        Return MyBase.GetValue(TableUtils.ItemCurrencyColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.ItemCurrencyColumn)
      End Set
  
    End Property

    Public Property UnitPrice As Double 
      Get
        Return MyBase.GetValue(TableUtils.UnitPriceColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.UnitPriceColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Setting Quantity or UnitPrice does not update this property; its value changes only when
    ''' Total itself is assigned.
    ''' </summary>
    Public Property Total As Double 
      Get
        Return MyBase.GetValue(TableUtils.TotalColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.TotalColumn)
      End Set
  
    End Property

    Public Property ProductName As String 
      Get
        Return MyBase.GetValue(TableUtils.ProductNameColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
      End Set
  
    End Property

    Public Property StockCode As String 
      Get
        Return MyBase.GetValue(TableUtils.StockCodeColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
      End Set
  
    End Property

    Public Property PackageName As String 
      Get
        Return MyBase.GetValue(TableUtils.PackageNameColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.PackageNameColumn)
      End Set
  
    End Property

    Public Property VariantName As String 
      Get
        Return MyBase.GetValue(TableUtils.VariantNameColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.VariantNameColumn)
      End Set
  
    End Property

    Public Property PaymentMethod As String 
      Get
        Return MyBase.GetValue(TableUtils.PaymentMethodColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.PaymentMethodColumn)
      End Set
  
    End Property

    Public Property TermsDescription As String 
      Get
        Return MyBase.GetValue(TableUtils.TermsDescriptionColumn).ToString()
      End Get
      Set(ByVal val As String)
        MyBase.SetValue(New ColumnValue(val), TableUtils.TermsDescriptionColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Property form of the order date, converted with ToDateTime on read and wrapped on write.
    ''' </summary>
    Public Property OrderDate As System.DateTime 
      Get
        Return MyBase.GetValue(TableUtils.OrderDateColumn).ToDateTime()
      End Get
      Set(ByVal val As System.DateTime)
        MyBase.SetValue(New ColumnValue(val), TableUtils.OrderDateColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Double property with no bounds check, matching the SetDiscountRateFieldValue(Double)
    ''' overload.
    ''' </summary>
    Public Property DiscountRate As Double 
      Get
        Return MyBase.GetValue(TableUtils.DiscountRateColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.DiscountRateColumn)
      End Set
  
    End Property

    ''' <summary>
    ''' Last of the typed properties; like the others it holds nothing locally and goes to the base
    ''' record through TableUtils on every access.
    ''' </summary>
    Public Property TaxRate As Double 
      Get
        Return MyBase.GetValue(TableUtils.TaxRateColumn).ToDouble()
      End Get
      Set(ByVal val As Double)
        MyBase.SetValue(New ColumnValue(val), TableUtils.TaxRateColumn)
      End Set
  
    End Property

#End Region

  End Class

#End Region

End Namespace
