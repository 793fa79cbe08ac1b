' Wraps one row of a purchase-order view as a keyless record and exposes each of its columns
' through typed accessors. Every accessor goes through the base record's GetValue, SetValue or
' SetString, with the column taken from the shared TableUtils view object, so this class holds no
' row values in fields of its own. Each column gets a raw ColumnValue getter, a getter that
' converts to a .NET type, several setter overloads, and a property that pairs the typed getter
' with a boxing setter. Numeric and date columns take text through SetString, while text columns
' wrap a string in a new ColumnValue like any other value.
Option Strict On
Imports System
Imports System.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business

Namespace Business
    
''' <summary>
''' Instances come only from the two protected constructors, so callers create them through a
''' derived type. The base is keyless, so no member here finds or identifies a row by key, and ID0
''' is read and written like any other column.
''' </summary>
Public Class BasePurchaseOrdersRecord
	Inherits BaseClasses.Data.KeylessRecord
	
    #Region "Shared Declarations"
    
    ''' <summary>
    ''' A single view object, taken from PurchaseOrdersView.Instance when this class is first
    ''' used, supplies every column reference below. All records of this type share it, and it
    ''' cannot be replaced after initialisation.
    ''' </summary>
    Public Shared ReadOnly TableUtils As PurchaseOrdersView = PurchaseOrdersView.Instance
    
    #End Region
    
    #Region "Constructors"
    
    ''' <summary>
    ''' Builds a record tied to the shared view, so every GetValue, SetValue and SetString call in
    ''' this class resolves its column against that same object.
    ''' </summary>
    Protected Sub New()
        ' The shared view is passed as a KeylessTable because that is the type the base
        ' constructor takes for the record's table.
        MyBase.New(CType(TableUtils, BaseClasses.Data.KeylessTable))
    End Sub

    ''' <summary>
    ''' Builds a record from an existing KeylessRecord, handing it to the base together with the
    ''' same shared view. The result reads its columns through TableUtils just like a record made by
    ''' the parameterless constructor.
    ''' </summary>
    Protected Sub New(record As BaseClasses.Data.KeylessRecord)
        MyBase.New(record, CType(TableUtils, BaseClasses.Data.KeylessTable))
    End Sub

    #End Region
    
    #Region "Convenience methods to get/set values of fields"

 
    ''' <summary>
    ''' Returns the stored ColumnValue with no conversion, so a caller can inspect it before picking
    ''' a type. The FieldValue getter and the ID0 property convert this same value.
    ''' </summary>
    Public Function GetID0Value() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ID0Column)
    End Function
   
    ''' <summary>
    ''' An Integer result has no missing-value state, so a caller that must tell an empty column
    ''' from a real number should test GetID0Value first. The ID0 property getter makes the
    ''' identical ToInt32 call, so the two agree for the same row.
    ''' </summary>
    Public Function GetID0FieldValue() As Integer
        Return Me.GetValue(TableUtils.ID0Column).ToInt32()
    End Function
    
    ''' <summary>
    ''' Stores the given ColumnValue as is. Each overload below ends in SetValue or SetString on the
    ''' same ID0 column.
    ''' </summary>
    Public Sub SetID0FieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.ID0Column)
    End Sub
    
    ''' <summary>
    ''' Text for this integer column goes through the base record's SetString rather than being
    ''' wrapped as a string object. The text columns, such as OrderNo, do the opposite: their String
    ''' overload wraps the string directly in a ColumnValue.
    ''' </summary>
    Public Sub SetID0FieldValue(val As String)
        Me.SetString(val, TableUtils.ID0Column)
    End Sub
   
    ''' <summary>
    ''' Boxes the Double into a new ColumnValue with no rounding in this method, so a value such as
    ''' 12.7 is handed to SetValue as 12.7. Reading it back goes through ToInt32.
    ''' </summary>
    Public Sub SetID0FieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ID0Column)
    End Sub
  
    ''' <summary>
    ''' Same path as the Double overload, but the boxed value keeps its Decimal type, so SetValue
    ''' receives the exact decimal digits.
    ''' </summary>
    Public Sub SetID0FieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ID0Column)
    End Sub
  
    ''' <summary>
    ''' A Long can exceed the Integer range. For example, 3,000,000,000 is above Integer.MaxValue of
    ''' 2,147,483,647, so it can be passed here but cannot come back unchanged from GetID0FieldValue
    ''' or the ID0 property, both of which return Integer.
    ''' </summary>
    Public Sub SetID0FieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ID0Column)
    End Sub
 

    ''' <summary>
    ''' Raw value of the order number column. The String getter and the OrderNo property both read
    ''' this same value.
    ''' </summary>
    Public Function GetOrderNoValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.OrderNoColumn)
    End Function
   
    ''' <summary>
    ''' The return type is String whatever the column holds. When an empty column must be told apart
    ''' from blank text, check GetOrderNoValue instead.
    ''' </summary>
    Public Function GetOrderNoFieldValue() As String
        Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
    End Function
    
    Public Sub SetOrderNoFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.OrderNoColumn)
    End Sub
    
    ''' <summary>
    ''' Text columns have only this String overload besides the ColumnValue one. It wraps the string
    ''' directly instead of calling SetString, as the numeric and date columns do.
    ''' </summary>
    Public Sub SetOrderNoFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.OrderNoColumn)
    End Sub
 

    ''' <summary>
    ''' Follows the same pattern as OrderNo: a raw getter, a String getter through ToString, and two
    ''' setters, with no other conversion or check.
    ''' </summary>
    Public Function GetSupplierCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.SupplierCodeColumn)
    End Function
   
    Public Function GetSupplierCodeFieldValue() As String
        Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString()
    End Function
    
    Public Sub SetSupplierCodeFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.SupplierCodeColumn)
    End Sub
    
    ''' <summary>
    ''' No length or format check is made before storing, so any string, including an empty one, is
    ''' passed straight to SetValue.
    ''' </summary>
    Public Sub SetSupplierCodeFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.SupplierCodeColumn)
    End Sub
 

    ''' <summary>
    ''' Another independent text column. Nothing here keeps it consistent with SupplierCode, so
    ''' changing one leaves the other as it was.
    ''' </summary>
    Public Function GetSupplierTitleValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.SupplierTitleColumn)
    End Function
   
    Public Function GetSupplierTitleFieldValue() As String
        Return Me.GetValue(TableUtils.SupplierTitleColumn).ToString()
    End Function
    
    Public Sub SetSupplierTitleFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.SupplierTitleColumn)
    End Sub
    
    Public Sub SetSupplierTitleFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.SupplierTitleColumn)
    End Sub
 

    ''' <summary>
    ''' Raw ship date value. A Date result has no null state, so check this value before calling
    ''' GetShipDateFieldValue when the column may be empty.
    ''' </summary>
    Public Function GetShipDateValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ShipDateColumn)
    End Function
   
    ''' <summary>
    ''' Converts via ToDateTime. The ShipDate property getter makes the same call, so both give the
    ''' same result for the same row.
    ''' </summary>
    Public Function GetShipDateFieldValue() As Date
        Return Me.GetValue(TableUtils.ShipDateColumn).ToDateTime()
    End Function
    
    Public Sub SetShipDateFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.ShipDateColumn)
    End Sub
    
    ''' <summary>
    ''' Date text goes through SetString, so any parsing is left to the base record rather than done
    ''' here with a culture chosen in this class.
    ''' </summary>
    Public Sub SetShipDateFieldValue(val As String)
        Me.SetString(val, TableUtils.ShipDateColumn)
    End Sub
   
    ''' <summary>
    ''' Boxes the Date into a new ColumnValue. This path skips SetString, so no text conversion is
    ''' involved.
    ''' </summary>
    Public Sub SetShipDateFieldValue(val As Date)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ShipDateColumn)
    End Sub
 

    ''' <summary>
    ''' Has the same three setter kinds as ShipDate. Nothing here checks one date against the other,
    ''' so a delivery date earlier than the ship date is stored as given.
    ''' </summary>
    Public Function GetDeliveryDateValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.DeliveryDateColumn)
    End Function
   
    Public Function GetDeliveryDateFieldValue() As Date
        Return Me.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
    End Function
    
    Public Sub SetDeliveryDateFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.DeliveryDateColumn)
    End Sub
    
    ''' <summary>
    ''' Like the other date columns, text goes through SetString, not through a ColumnValue wrapping
    ''' the string.
    ''' </summary>
    Public Sub SetDeliveryDateFieldValue(val As String)
        Me.SetString(val, TableUtils.DeliveryDateColumn)
    End Sub
   
    Public Sub SetDeliveryDateFieldValue(val As Date)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.DeliveryDateColumn)
    End Sub
 

    ''' <summary>
    ''' Status is stored as free text, and neither setter limits it to a fixed set of values.
    ''' </summary>
    Public Function GetStatusValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.StatusColumn)
    End Function
   
    Public Function GetStatusFieldValue() As String
        Return Me.GetValue(TableUtils.StatusColumn).ToString()
    End Function
    
    Public Sub SetStatusFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.StatusColumn)
    End Sub
    
    Public Sub SetStatusFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.StatusColumn)
    End Sub
 

    ''' <summary>
    ''' Another text column with the same four accessors as OrderNo.
    ''' </summary>
    Public Function GetStockCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.StockCodeColumn)
    End Function
   
    Public Function GetStockCodeFieldValue() As String
        Return Me.GetValue(TableUtils.StockCodeColumn).ToString()
    End Function
    
    Public Sub SetStockCodeFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.StockCodeColumn)
    End Sub
    
    Public Sub SetStockCodeFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.StockCodeColumn)
    End Sub
 

    ''' <summary>
    ''' Raw value for the variant column. It is the only column read back as Int16.
    ''' </summary>
    Public Function GetVariantIDValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.VariantIDColumn)
    End Function
   
    ''' <summary>
    ''' ToInt16 limits the result to -32,768 through 32,767. A value written through the Long
    ''' overload, say 40,000, lies outside that range and cannot be returned as written.
    ''' </summary>
    Public Function GetVariantIDFieldValue() As Int16
        Return Me.GetValue(TableUtils.VariantIDColumn).ToInt16()
    End Function
    
    Public Sub SetVariantIDFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.VariantIDColumn)
    End Sub
    
    ''' <summary>
    ''' Text goes through SetString, as for the other numeric columns.
    ''' </summary>
    Public Sub SetVariantIDFieldValue(val As String)
        Me.SetString(val, TableUtils.VariantIDColumn)
    End Sub
   
    ''' <summary>
    ''' Double, Decimal and Long overloads exist here as for the other numeric columns, although the
    ''' column is read back as Int16. None of them checks the range before storing.
    ''' </summary>
    Public Sub SetVariantIDFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.VariantIDColumn)
    End Sub
  
    Public Sub SetVariantIDFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.VariantIDColumn)
    End Sub
  
    Public Sub SetVariantIDFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.VariantIDColumn)
    End Sub
 

    ''' <summary>
    ''' Package code is text. Nothing here relates it to PackageName, which is set separately.
    ''' </summary>
    Public Function GetPackageCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PackageCodeColumn)
    End Function
   
    Public Function GetPackageCodeFieldValue() As String
        Return Me.GetValue(TableUtils.PackageCodeColumn).ToString()
    End Function
    
    Public Sub SetPackageCodeFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PackageCodeColumn)
    End Sub
    
    Public Sub SetPackageCodeFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.PackageCodeColumn)
    End Sub
 

    ''' <summary>
    ''' Raw quantity value. GetQuantityFieldValue and the Quantity property both read it as Double.
    ''' </summary>
    Public Function GetQuantityValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.QuantityColumn)
    End Function
   
    Public Function GetQuantityFieldValue() As Double
        Return Me.GetValue(TableUtils.QuantityColumn).ToDouble()
    End Function
    
    Public Sub SetQuantityFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.QuantityColumn)
    End Sub
    
    ''' <summary>
    ''' Text such as a quantity typed into a form goes through SetString, not through a ColumnValue
    ''' wrapping the string.
    ''' </summary>
    Public Sub SetQuantityFieldValue(val As String)
        Me.SetString(val, TableUtils.QuantityColumn)
    End Sub
   
    Public Sub SetQuantityFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.QuantityColumn)
    End Sub
  
    ''' <summary>
    ''' The Decimal overload keeps exact digits going in, but reads come back as Double. A Decimal
    ''' such as 0.1D therefore cannot be returned as exactly one tenth, since a Double has no exact
    ''' binary form of 0.1.
    ''' </summary>
    Public Sub SetQuantityFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.QuantityColumn)
    End Sub
  
    Public Sub SetQuantityFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.QuantityColumn)
    End Sub
 

    ''' <summary>
    ''' Unit code is text. UnitName sits beside it as an independent column that this class never
    ''' keeps in step with it.
    ''' </summary>
    Public Function GetUnitCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.UnitCodeColumn)
    End Function
   
    Public Function GetUnitCodeFieldValue() As String
        Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()
    End Function
    
    Public Sub SetUnitCodeFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.UnitCodeColumn)
    End Sub
    
    Public Sub SetUnitCodeFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.UnitCodeColumn)
    End Sub
 

    ''' <summary>
    ''' No method here relates this value to Quantity, Total, ItemCurrency or Currency. Each column
    ''' is read and written on its own.
    ''' </summary>
    Public Function GetUnitPriceValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.UnitPriceColumn)
    End Function
   
    Public Function GetUnitPriceFieldValue() As Double
        Return Me.GetValue(TableUtils.UnitPriceColumn).ToDouble()
    End Function
    
    Public Sub SetUnitPriceFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.UnitPriceColumn)
    End Sub
    
    Public Sub SetUnitPriceFieldValue(val As String)
        Me.SetString(val, TableUtils.UnitPriceColumn)
    End Sub
   
    ''' <summary>
    ''' Same boxing path as the other Double overloads. The Decimal and Long overloads below differ
    ''' only in the boxed type handed to SetValue.
    ''' </summary>
    Public Sub SetUnitPriceFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.UnitPriceColumn)
    End Sub
  
    Public Sub SetUnitPriceFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.UnitPriceColumn)
    End Sub
  
    Public Sub SetUnitPriceFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.UnitPriceColumn)
    End Sub
 

    ''' <summary>
    ''' ItemCurrency and Currency are two separate text columns, so setting one never changes the
    ''' other.
    ''' </summary>
    Public Function GetItemCurrencyValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ItemCurrencyColumn)
    End Function
   
    Public Function GetItemCurrencyFieldValue() As String
        Return Me.GetValue(TableUtils.ItemCurrencyColumn).ToString()
    End Function
    
    Public Sub SetItemCurrencyFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.ItemCurrencyColumn)
    End Sub
    
    Public Sub SetItemCurrencyFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ItemCurrencyColumn)
    End Sub
 

    ''' <summary>
    ''' Total is a stored column of its own. Setting Quantity or UnitPrice does not update it, and
    ''' setting Total does not check it against them, so Quantity 3 and UnitPrice 10 with Total 25
    ''' is stored as given.
    ''' </summary>
    Public Function GetTotalValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.TotalColumn)
    End Function
   
    Public Function GetTotalFieldValue() As Double
        Return Me.GetValue(TableUtils.TotalColumn).ToDouble()
    End Function
    
    Public Sub SetTotalFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.TotalColumn)
    End Sub
    
    ''' <summary>
    ''' Text goes through SetString, as for Quantity and UnitPrice.
    ''' </summary>
    Public Sub SetTotalFieldValue(val As String)
        Me.SetString(val, TableUtils.TotalColumn)
    End Sub
   
    Public Sub SetTotalFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TotalColumn)
    End Sub
  
    Public Sub SetTotalFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TotalColumn)
    End Sub
  
    Public Sub SetTotalFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TotalColumn)
    End Sub
 

    ''' <summary>
    ''' Inventory name is free text, stored and read with no link to StockCode.
    ''' </summary>
    Public Function GetInventoryNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.InventoryNameColumn)
    End Function
   
    Public Function GetInventoryNameFieldValue() As String
        Return Me.GetValue(TableUtils.InventoryNameColumn).ToString()
    End Function
    
    Public Sub SetInventoryNameFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.InventoryNameColumn)
    End Sub
    
    Public Sub SetInventoryNameFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.InventoryNameColumn)
    End Sub
 

    ''' <summary>
    ''' Unit name is read and written separately from UnitCode, with nothing tying the two together.
    ''' </summary>
    Public Function GetUnitNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.UnitNameColumn)
    End Function
   
    Public Function GetUnitNameFieldValue() As String
        Return Me.GetValue(TableUtils.UnitNameColumn).ToString()
    End Function
    
    Public Sub SetUnitNameFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.UnitNameColumn)
    End Sub
    
    Public Sub SetUnitNameFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.UnitNameColumn)
    End Sub
 

    ''' <summary>
    ''' Package name is independent of PackageCode, and neither setter updates the other column.
    ''' </summary>
    Public Function GetPackageNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PackageNameColumn)
    End Function
   
    Public Function GetPackageNameFieldValue() As String
        Return Me.GetValue(TableUtils.PackageNameColumn).ToString()
    End Function
    
    Public Sub SetPackageNameFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PackageNameColumn)
    End Sub
    
    Public Sub SetPackageNameFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.PackageNameColumn)
    End Sub
 

    ''' <summary>
    ''' Variant description is text. It is not derived from VariantID and is not checked against it.
    ''' </summary>
    Public Function GetVariantDescriptionValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.VariantDescriptionColumn)
    End Function
   
    Public Function GetVariantDescriptionFieldValue() As String
        Return Me.GetValue(TableUtils.VariantDescriptionColumn).ToString()
    End Function
    
    Public Sub SetVariantDescriptionFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.VariantDescriptionColumn)
    End Sub
    
    Public Sub SetVariantDescriptionFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.VariantDescriptionColumn)
    End Sub
 

    ''' <summary>
    ''' No scaling is done here. A rate written as 20 is not turned into 0.2 by any method in this
    ''' class, and no method applies the rate to UnitPrice or Total.
    ''' </summary>
    Public Function GetTaxRateValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.TaxRateColumn)
    End Function
   
    Public Function GetTaxRateFieldValue() As Double
        Return Me.GetValue(TableUtils.TaxRateColumn).ToDouble()
    End Function
    
    Public Sub SetTaxRateFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.TaxRateColumn)
    End Sub
    
    ''' <summary>
    ''' Text goes through SetString, like the other numeric columns.
    ''' </summary>
    Public Sub SetTaxRateFieldValue(val As String)
        Me.SetString(val, TableUtils.TaxRateColumn)
    End Sub
   
    Public Sub SetTaxRateFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TaxRateColumn)
    End Sub
  
    Public Sub SetTaxRateFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TaxRateColumn)
    End Sub
  
    Public Sub SetTaxRateFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TaxRateColumn)
    End Sub
 

    ''' <summary>
    ''' Like TaxRate, this rate has no bounds. A negative value or one above 100 is passed to
    ''' SetValue unchecked.
    ''' </summary>
    Public Function GetDiscountRateValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.DiscountRateColumn)
    End Function
   
    Public Function GetDiscountRateFieldValue() As Double
        Return Me.GetValue(TableUtils.DiscountRateColumn).ToDouble()
    End Function
    
    Public Sub SetDiscountRateFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.DiscountRateColumn)
    End Sub
    
    Public Sub SetDiscountRateFieldValue(val As String)
        Me.SetString(val, TableUtils.DiscountRateColumn)
    End Sub
   
    Public Sub SetDiscountRateFieldValue(val As Double)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.DiscountRateColumn)
    End Sub
  
    Public Sub SetDiscountRateFieldValue(val As Decimal)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.DiscountRateColumn)
    End Sub
  
    Public Sub SetDiscountRateFieldValue(val As Long)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.DiscountRateColumn)
    End Sub
 

    ''' <summary>
    ''' Order-level currency text, kept apart from ItemCurrency.
    ''' </summary>
    Public Function GetCurrencyValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.CurrencyColumn)
    End Function
   
    Public Function GetCurrencyFieldValue() As String
        Return Me.GetValue(TableUtils.CurrencyColumn).ToString()
    End Function
    
    Public Sub SetCurrencyFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.CurrencyColumn)
    End Sub
    
    Public Sub SetCurrencyFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.CurrencyColumn)
    End Sub
 

    ''' <summary>
    ''' Payment method is stored as free text, with no fixed list enforced here.
    ''' </summary>
    Public Function GetPaymentMethodValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PaymentMethodColumn)
    End Function
   
    Public Function GetPaymentMethodFieldValue() As String
        Return Me.GetValue(TableUtils.PaymentMethodColumn).ToString()
    End Function
    
    Public Sub SetPaymentMethodFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PaymentMethodColumn)
    End Sub
    
    Public Sub SetPaymentMethodFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.PaymentMethodColumn)
    End Sub
 

    ''' <summary>
    ''' Terms description is free text, read through ToString like the other text columns.
    ''' </summary>
    Public Function GetTermsDescriptionValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.TermsDescriptionColumn)
    End Function
   
    Public Function GetTermsDescriptionFieldValue() As String
        Return Me.GetValue(TableUtils.TermsDescriptionColumn).ToString()
    End Function
    
    Public Sub SetTermsDescriptionFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.TermsDescriptionColumn)
    End Sub
    
    Public Sub SetTermsDescriptionFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.TermsDescriptionColumn)
    End Sub
 

    ''' <summary>
    ''' Shipping method is free text, stored without validation.
    ''' </summary>
    Public Function GetShippingMethodValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ShippingMethodColumn)
    End Function
   
    Public Function GetShippingMethodFieldValue() As String
        Return Me.GetValue(TableUtils.ShippingMethodColumn).ToString()
    End Function
    
    Public Sub SetShippingMethodFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.ShippingMethodColumn)
    End Sub
    
    Public Sub SetShippingMethodFieldValue(val As String)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.ShippingMethodColumn)
    End Sub
 

    ''' <summary>
    ''' Last column in the view. Like the other dates, nothing compares it with ShipDate or
    ''' DeliveryDate.
    ''' </summary>
    Public Function GetOrderDateValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.OrderDateColumn)
    End Function
   
    Public Function GetOrderDateFieldValue() As Date
        Return Me.GetValue(TableUtils.OrderDateColumn).ToDateTime()
    End Function
    
    Public Sub SetOrderDateFieldValue(val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.OrderDateColumn)
    End Sub
    
    ''' <summary>
    ''' Text goes through SetString, matching the ShipDate and DeliveryDate String overloads.
    ''' </summary>
    Public Sub SetOrderDateFieldValue(val As String)
        Me.SetString(val, TableUtils.OrderDateColumn)
    End Sub
   
    Public Sub SetOrderDateFieldValue(val As Date)
        Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(val))
        Me.SetValue(c, TableUtils.OrderDateColumn)
    End Sub
 

#End Region

     
  
#Region "Convenience methods to get field names"

    ''' <summary>
    ''' Each property pairs a typed getter with a setter that boxes the value into a new
    ''' ColumnValue. The getter makes the same call as the matching FieldValue method, so properties
    ''' and methods can be mixed on the same record.
    ''' </summary>
    Public Property ID0() As Integer
        Get
            Return Me.GetValue(TableUtils.ID0Column).ToInt32()
        End Get
        Set
            ' Assigning an Integer here boxes an Integer, while SetID0FieldValue(Long) boxes a
            ' Long. Both reach SetValue on the same column.
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.ID0Column)
        End Set
    End Property
  
    Public Property OrderNo() As String
        Get
            Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
        End Get
        Set
            ' Assigning Nothing passes a boxed Nothing to the ColumnValue constructor, so what
            ' gets stored then depends on ColumnValue, not on this class.
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.OrderNoColumn)
        End Set
    End Property
  
    Public Property SupplierCode() As String
        Get
            Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.SupplierCodeColumn)
        End Set
    End Property
  
    Public Property SupplierTitle() As String
        Get
            Return Me.GetValue(TableUtils.SupplierTitleColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.SupplierTitleColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Unlike SetShipDateFieldValue, this property takes only a Date, so text must be converted by
    ''' the caller before assignment.
    ''' </summary>
    Public Property ShipDate() As Date
        Get
            Return Me.GetValue(TableUtils.ShipDateColumn).ToDateTime()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.ShipDateColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Same Date-only setter as ShipDate. It bypasses SetString entirely.
    ''' </summary>
    Public Property DeliveryDate() As Date
        Get
            Return Me.GetValue(TableUtils.DeliveryDateColumn).ToDateTime()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.DeliveryDateColumn)
        End Set
    End Property
  
    Public Property Status() As String
        Get
            Return Me.GetValue(TableUtils.StatusColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.StatusColumn)
        End Set
    End Property
  
    Public Property StockCode() As String
        Get
            Return Me.GetValue(TableUtils.StockCodeColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.StockCodeColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Typed as Int16 in both directions, so this route cannot store a value outside the Int16
    ''' range, unlike the Long overload of SetVariantIDFieldValue.
    ''' </summary>
    Public Property VariantID() As Int16
        Get
            Return Me.GetValue(TableUtils.VariantIDColumn).ToInt16()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.VariantIDColumn)
        End Set
    End Property
  
    Public Property PackageCode() As String
        Get
            Return Me.GetValue(TableUtils.PackageCodeColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.PackageCodeColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Double in both directions. To store a Decimal-typed value, use
    ''' SetQuantityFieldValue(Decimal) instead.
    ''' </summary>
    Public Property Quantity() As Double
        Get
            Return Me.GetValue(TableUtils.QuantityColumn).ToDouble()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.QuantityColumn)
        End Set
    End Property
  
    Public Property UnitCode() As String
        Get
            Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.UnitCodeColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Assignment boxes a Double. Reading returns the stored column as Double, with no rounding to
    ''' currency precision in this class.
    ''' </summary>
    Public Property UnitPrice() As Double
        Get
            Return Me.GetValue(TableUtils.UnitPriceColumn).ToDouble()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.UnitPriceColumn)
        End Set
    End Property
  
    Public Property ItemCurrency() As String
        Get
            Return Me.GetValue(TableUtils.ItemCurrencyColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.ItemCurrencyColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Reading Total returns the stored column, not Quantity times UnitPrice.
    ''' </summary>
    Public Property Total() As Double
        Get
            Return Me.GetValue(TableUtils.TotalColumn).ToDouble()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.TotalColumn)
        End Set
    End Property
  
    Public Property InventoryName() As String
        Get
            Return Me.GetValue(TableUtils.InventoryNameColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.InventoryNameColumn)
        End Set
    End Property
  
    Public Property UnitName() As String
        Get
            Return Me.GetValue(TableUtils.UnitNameColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.UnitNameColumn)
        End Set
    End Property
  
    Public Property PackageName() As String
        Get
            Return Me.GetValue(TableUtils.PackageNameColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.PackageNameColumn)
        End Set
    End Property
  
    Public Property VariantDescription() As String
        Get
            Return Me.GetValue(TableUtils.VariantDescriptionColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.VariantDescriptionColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' The property boxes a Double just like SetTaxRateFieldValue(Double), so the two routes store
    ''' the same typed value.
    ''' </summary>
    Public Property TaxRate() As Double
        Get
            Return Me.GetValue(TableUtils.TaxRateColumn).ToDouble()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.TaxRateColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' No range check on assignment, the same as the DiscountRate setter methods.
    ''' </summary>
    Public Property DiscountRate() As Double
        Get
            Return Me.GetValue(TableUtils.DiscountRateColumn).ToDouble()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.DiscountRateColumn)
        End Set
    End Property
  
    Public Property Currency() As String
        Get
            Return Me.GetValue(TableUtils.CurrencyColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.CurrencyColumn)
        End Set
    End Property
  
    Public Property PaymentMethod() As String
        Get
            Return Me.GetValue(TableUtils.PaymentMethodColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.PaymentMethodColumn)
        End Set
    End Property
  
    Public Property TermsDescription() As String
        Get
            Return Me.GetValue(TableUtils.TermsDescriptionColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.TermsDescriptionColumn)
        End Set
    End Property
  
    Public Property ShippingMethod() As String
        Get
            Return Me.GetValue(TableUtils.ShippingMethodColumn).ToString()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.ShippingMethodColumn)
        End Set
    End Property
  
    ''' <summary>
    ''' Any column added to the view needs its own getter, setter overloads and property here, each
    ''' pointing at the matching TableUtils column.
    ''' </summary>
    Public Property OrderDate() As Date
        Get
            Return Me.GetValue(TableUtils.OrderDateColumn).ToDateTime()
        End Get
        Set
            Dim c As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(CObj(value))
            Me.SetValue(c, TableUtils.OrderDateColumn)
        End Set
    End Property
  

#End Region

    
End Class

End Namespace
