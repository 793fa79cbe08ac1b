' Wraps one row of the inventory on-hand view as a keyless record and gives typed read and write
' access to its fifteen columns. Every getter, setter and property resolves its column through the
' shared TableUtils view and reads or writes through the base record's GetValue, SetValue or
' SetString, so this class keeps no per-column fields of its own. Each column has three kinds of
' access: a raw ColumnValue getter, a typed Field getter with its setter overloads, and a typed
' property. Both constructors pass TableUtils to the base class, which is why that shared field
' must exist before any instance is built.
Imports System
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

#Region "BaseInventoryOnhandRecord class"

''' <summary>
''' The generated superclass for the <see cref="InventoryOnhandRecord"></see> class.
''' </summary>
''' <seealso cref="InventoryOnhandView"></seealso>
''' <seealso cref="InventoryOnhandRecord"></seealso>

Public Class BaseInventoryOnhandRecord
    Inherits BaseClasses.Data.KeylessRecord

#Region "Shared Convenience Fields and Methods"

    ' all instances of this class can be found in ...Business.InventoryOnhandView

    Public Shared ReadOnly TableUtils As InventoryOnhandView = InventoryOnhandView.Instance

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Creates an empty record bound to the shared view. It is Protected, so instances come only
    ''' through subclasses such as InventoryOnhandRecord.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds a record from an existing keyless record plus the shared view. How that record's data
    ''' is taken over is decided by the KeylessRecord base constructor, not here.
    ''' </summary>
    Protected Sub New(ByVal record As KeylessRecord)
        MyBase.New(record, TableUtils)
    End Sub

#End Region

#Region "Field Getters"

    ''' <summary>
    ''' Returns the stored ColumnValue unconverted, so a caller can inspect it before choosing a
    ''' conversion. The matching Field getter below applies ToString to the same value.
    ''' </summary>
    Public Function GetStockCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.StockCodeColumn)
    End Function

    ''' <summary>
    ''' The text comes from ColumnValue.ToString, so how an unset or empty value renders is up to
    ''' ColumnValue, not this method.
    ''' </summary>
    Public Function GetStockCodeFieldValue() As String
        Return Me.GetValue(TableUtils.StockCodeColumn).ToString
    End Function

    ''' <summary>
    ''' Stores a ColumnValue as given. This suits copying a value read with GetStockCodeValue from
    ''' another record without converting it.
    ''' </summary>
    Public Sub SetStockCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.StockCodeColumn)
    End Sub

    ''' <summary>
    ''' Text columns wrap the string in a new ColumnValue. Numeric and Boolean columns instead send
    ''' their String overload through SetString.
    ''' </summary>
    Public Sub SetStockCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
    End Sub

    Public Function GetInventoryNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.InventoryNameColumn)
    End Function

    Public Function GetInventoryNameFieldValue() As String
        Return Me.GetValue(TableUtils.InventoryNameColumn).ToString
    End Function

    Public Sub SetInventoryNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.InventoryNameColumn)
    End Sub

    Public Sub SetInventoryNameFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
    End Sub

    Public Function GetWarehouseNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.WarehouseNameColumn)
    End Function

    Public Function GetWarehouseNameFieldValue() As String
        Return Me.GetValue(TableUtils.WarehouseNameColumn).ToString
    End Function

    Public Sub SetWarehouseNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.WarehouseNameColumn)
    End Sub

    Public Sub SetWarehouseNameFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.WarehouseNameColumn)
    End Sub

    ''' <summary>
    ''' Location follows the same raw, string and setter pattern as the other text columns, all
    ''' keyed by its own column object.
    ''' </summary>
    Public Function GetLocationValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.LocationColumn)
    End Function

    Public Function GetLocationFieldValue() As String
        Return Me.GetValue(TableUtils.LocationColumn).ToString
    End Function

    Public Sub SetLocationFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.LocationColumn)
    End Sub

    Public Sub SetLocationFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.LocationColumn)
    End Sub

    Public Function GetPackageCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PackageCodeColumn)
    End Function

    Public Function GetPackageCodeFieldValue() As String
        Return Me.GetValue(TableUtils.PackageCodeColumn).ToString
    End Function

    Public Sub SetPackageCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PackageCodeColumn)
    End Sub

    Public Sub SetPackageCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.PackageCodeColumn)
    End Sub

    Public Function GetOnHandValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.OnHandColumn)
    End Function

    ''' <summary>
    ''' The value is read as a Double even if the stored value is Decimal or Long. For example, a
    ''' value set through the Long overload as 7 reads back as 7.0.
    ''' </summary>
    Public Function GetOnHandFieldValue() As Double
        Return Me.GetValue(TableUtils.OnHandColumn).ToDouble
    End Function

    Public Sub SetOnHandFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.OnHandColumn)
    End Sub

    ''' <summary>
    ''' Text such as "12.5" is handed to SetString with the OnHand column instead of being wrapped
    ''' in a ColumnValue. Turning the text into this column's value is therefore left to the base
    ''' record.
    ''' </summary>
    Public Sub SetOnHandFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.OnHandColumn)
    End Sub

    ''' <summary>
    ''' Overload choice happens at compile time from the argument type. Passing 2.5 selects this
    ''' Double overload, while an Integer literal such as 5 selects the Long overload, because Long
    ''' is the most specific widening target among Long, Decimal and Double.
    ''' </summary>
    Public Sub SetOnHandFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.OnHandColumn)
    End Sub

    ''' <summary>
    ''' A Decimal argument such as 3.25D keeps its Decimal form inside the ColumnValue. Any
    ''' conversion to Double happens only when the value is read back.
    ''' </summary>
    Public Sub SetOnHandFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.OnHandColumn)
    End Sub

    ''' <summary>
    ''' Integer and Short arguments also land here, since both widen to Long more specifically than
    ''' to Decimal or Double.
    ''' </summary>
    Public Sub SetOnHandFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.OnHandColumn)
    End Sub

    Public Function GetUnitCodeValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.UnitCodeColumn)
    End Function

    ''' <summary>
    ''' Like the other text columns, the unit code is returned as text without trimming or case
    ''' changes.
    ''' </summary>
    Public Function GetUnitCodeFieldValue() As String
        Return Me.GetValue(TableUtils.UnitCodeColumn).ToString
    End Function

    Public Sub SetUnitCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.UnitCodeColumn)
    End Sub

    Public Sub SetUnitCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
    End Sub

    ''' <summary>
    ''' Minimum, Maximum and OrderPoint repeat the OnHand pattern on their own columns. Each is
    ''' stored independently, and no code here compares one with another.
    ''' </summary>
    Public Function GetMinimumValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.MinimumColumn)
    End Function

    Public Function GetMinimumFieldValue() As Double
        Return Me.GetValue(TableUtils.MinimumColumn).ToDouble
    End Function

    Public Sub SetMinimumFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.MinimumColumn)
    End Sub

    Public Sub SetMinimumFieldValue(ByVal val As String)
        ' Text input is routed through SetString, the same way as the other numeric columns.
        Me.SetString(val, TableUtils.MinimumColumn)
    End Sub

    Public Sub SetMinimumFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.MinimumColumn)
    End Sub

    Public Sub SetMinimumFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.MinimumColumn)
    End Sub

    Public Sub SetMinimumFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.MinimumColumn)
    End Sub

    Public Function GetMaximumValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.MaximumColumn)
    End Function

    Public Function GetMaximumFieldValue() As Double
        Return Me.GetValue(TableUtils.MaximumColumn).ToDouble
    End Function

    Public Sub SetMaximumFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.MaximumColumn)
    End Sub

    Public Sub SetMaximumFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.MaximumColumn)
    End Sub

    Public Sub SetMaximumFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.MaximumColumn)
    End Sub

    Public Sub SetMaximumFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.MaximumColumn)
    End Sub

    Public Sub SetMaximumFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.MaximumColumn)
    End Sub

    Public Function GetOrderPointValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.OrderPointColumn)
    End Function

    Public Function GetOrderPointFieldValue() As Double
        Return Me.GetValue(TableUtils.OrderPointColumn).ToDouble
    End Function

    Public Sub SetOrderPointFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.OrderPointColumn)
    End Sub

    Public Sub SetOrderPointFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.OrderPointColumn)
    End Sub

    Public Sub SetOrderPointFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.OrderPointColumn)
    End Sub

    Public Sub SetOrderPointFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.OrderPointColumn)
    End Sub

    Public Sub SetOrderPointFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.OrderPointColumn)
    End Sub

    ''' <summary>
    ''' FinishedProduct and PurchasedMaterial are Boolean columns. Their typed getters use
    ''' ToBoolean, and their setters take String or Boolean.
    ''' </summary>
    Public Function GetFinishedProductValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.FinishedProductColumn)
    End Function

    Public Function GetFinishedProductFieldValue() As Boolean
        Return Me.GetValue(TableUtils.FinishedProductColumn).ToBoolean
    End Function

    Public Sub SetFinishedProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.FinishedProductColumn)
    End Sub

    ''' <summary>
    ''' Text such as "True" goes to SetString instead of being wrapped. Its interpretation as a
    ''' Boolean is left to the base record.
    ''' </summary>
    Public Sub SetFinishedProductFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.FinishedProductColumn)
    End Sub

    Public Sub SetFinishedProductFieldValue(ByVal val As Boolean)
        Me.SetValue(New ColumnValue(val), TableUtils.FinishedProductColumn)
    End Sub

    Public Function GetPurchasedMaterialValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PurchasedMaterialColumn)
    End Function

    ''' <summary>
    ''' This reads the PurchasedMaterial column through ToBoolean, mirroring the FinishedProduct
    ''' getter.
    ''' </summary>
    Public Function GetPurchasedMaterialFieldValue() As Boolean
        Return Me.GetValue(TableUtils.PurchasedMaterialColumn).ToBoolean
    End Function

    Public Sub SetPurchasedMaterialFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PurchasedMaterialColumn)
    End Sub

    Public Sub SetPurchasedMaterialFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.PurchasedMaterialColumn)
    End Sub

    Public Sub SetPurchasedMaterialFieldValue(ByVal val As Boolean)
        Me.SetValue(New ColumnValue(val), TableUtils.PurchasedMaterialColumn)
    End Sub

    Public Function GetNotesValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.NotesColumn)
    End Function

    ''' <summary>
    ''' Notes is stored and returned as text; these accessors add no length or content checks.
    ''' </summary>
    Public Function GetNotesFieldValue() As String
        Return Me.GetValue(TableUtils.NotesColumn).ToString
    End Function

    Public Sub SetNotesFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.NotesColumn)
    End Sub

    Public Sub SetNotesFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
    End Sub

    Public Function GetPackageNameValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PackageNameColumn)
    End Function

    ''' <summary>
    ''' PackageName is a text column separate from PackageCode, and each uses its own column object.
    ''' </summary>
    Public Function GetPackageNameFieldValue() As String
        Return Me.GetValue(TableUtils.PackageNameColumn).ToString
    End Function

    Public Sub SetPackageNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PackageNameColumn)
    End Sub

    Public Sub SetPackageNameFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.PackageNameColumn)
    End Sub

    Public Function GetVariantNoValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.VariantNoColumn)
    End Function

    ''' <summary>
    ''' The value is read through ToInt16, so a stored number must lie within -32768 to 32767 to
    ''' come back as the same Int16.
    ''' </summary>
    Public Function GetVariantNoFieldValue() As Int16
        Return Me.GetValue(TableUtils.VariantNoColumn).ToInt16
    End Function

    Public Sub SetVariantNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.VariantNoColumn)
    End Sub

    ''' <summary>
    ''' VariantNo takes text through SetString, like the other non-text columns.
    ''' </summary>
    Public Sub SetVariantNoFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.VariantNoColumn)
    End Sub

    ''' <summary>
    ''' No Int16 overload exists for this setter. An Int16 argument widens and picks the Long
    ''' overload, for example SetVariantNoFieldValue(CShort(3)) stores a Long 3. The Int16
    ''' conversion happens only on read.
    ''' </summary>
    Public Sub SetVariantNoFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
    End Sub

    Public Sub SetVariantNoFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
    End Sub

    Public Sub SetVariantNoFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
    End Sub
#End Region

#Region "Public Properties"

    ''' <summary>
    ''' The properties reuse the same column objects as the Field methods, so both routes read and
    ''' write one stored value. Property setters accept only the typed value; text input for a
    ''' numeric or Boolean column has to go through the String setter overloads instead.
    ''' </summary>
    Public Property StockCode() As String
        Get
            Return Me.GetValue(TableUtils.StockCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
        End Set
    End Property

    Public Property InventoryName() As String
        Get
            Return Me.GetValue(TableUtils.InventoryNameColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
        End Set
    End Property

    Public Property WarehouseName() As String
        Get
            Return Me.GetValue(TableUtils.WarehouseNameColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.WarehouseNameColumn)
        End Set
    End Property

    Public Property Location() As String
        Get
            Return Me.GetValue(TableUtils.LocationColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.LocationColumn)
        End Set
    End Property

    Public Property PackageCode() As String
        Get
            Return Me.GetValue(TableUtils.PackageCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.PackageCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' The OnHand property takes and returns Double only. Decimal or Long values need the Field
    ''' setter overloads to be stored in those forms.
    ''' </summary>
    Public Property OnHand() As Double
        Get
            Return Me.GetValue(TableUtils.OnHandColumn).ToDouble()
        End Get
        Set(ByVal val As Double)
            Me.SetValue(New ColumnValue(val), TableUtils.OnHandColumn)
        End Set
    End Property

    Public Property UnitCode() As String
        Get
            Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
        End Set
    End Property

    Public Property Minimum() As Double
        Get
            Return Me.GetValue(TableUtils.MinimumColumn).ToDouble()
        End Get
        Set(ByVal val As Double)
            Me.SetValue(New ColumnValue(val), TableUtils.MinimumColumn)
        End Set
    End Property

    Public Property Maximum() As Double
        Get
            Return Me.GetValue(TableUtils.MaximumColumn).ToDouble()
        End Get
        Set(ByVal val As Double)
            Me.SetValue(New ColumnValue(val), TableUtils.MaximumColumn)
        End Set
    End Property

    ''' <summary>
    ''' OrderPoint uses the same column as SetOrderPointFieldValue, so a value set either way is
    ''' seen by both.
    ''' </summary>
    Public Property OrderPoint() As Double
        Get
            Return Me.GetValue(TableUtils.OrderPointColumn).ToDouble()
        End Get
        Set(ByVal val As Double)
            Me.SetValue(New ColumnValue(val), TableUtils.OrderPointColumn)
        End Set
    End Property

    ''' <summary>
    ''' FinishedProduct reads through ToBoolean and writes the Boolean wrapped in a ColumnValue,
    ''' with no string parsing on this path.
    ''' </summary>
    Public Property FinishedProduct() As Boolean
        Get
            Return Me.GetValue(TableUtils.FinishedProductColumn).ToBoolean()
        End Get
        Set(ByVal val As Boolean)
            Me.SetValue(New ColumnValue(val), TableUtils.FinishedProductColumn)
        End Set
    End Property

    Public Property PurchasedMaterial() As Boolean
        Get
            Return Me.GetValue(TableUtils.PurchasedMaterialColumn).ToBoolean()
        End Get
        Set(ByVal val As Boolean)
            Me.SetValue(New ColumnValue(val), TableUtils.PurchasedMaterialColumn)
        End Set
    End Property

    ''' <summary>
    ''' Setting Notes replaces the whole stored text and does not append to it.
    ''' </summary>
    Public Property Notes() As String
        Get
            Return Me.GetValue(TableUtils.NotesColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
        End Set
    End Property

    Public Property PackageName() As String
        Get
            Return Me.GetValue(TableUtils.PackageNameColumn).ToString()
        End Get
        Set(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.PackageNameColumn)
        End Set
    End Property

    ''' <summary>
    ''' Unlike the Field setters, this property setter wraps the Int16 directly. A value set here is
    ''' therefore stored as Int16, not widened to Long, Decimal or Double.
    ''' </summary>
    Public Property VariantNo() As Int16
        Get
            Return Me.GetValue(TableUtils.VariantNoColumn).ToInt16()
        End Get
        Set(ByVal val As Int16)
            Me.SetValue(New ColumnValue(val), TableUtils.VariantNoColumn)
        End Set
    End Property
#End Region

End Class

#End Region

End Namespace
