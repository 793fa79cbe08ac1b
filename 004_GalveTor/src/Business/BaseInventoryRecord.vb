Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="Inventory"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="InventoryTable"></see> class.
''' </remarks>
''' <seealso cref="InventoryTable"></seealso>
''' <seealso cref="Inventory"></seealso>

Public class BaseInventoryRecord
        Inherits PrimaryKeyRecord

	''' <summary>
	''' Protected, so instances come only from derived classes. TableUtils is a shared field, and VB
	''' runs shared initializers before any instance constructor, so by this point it already holds
	''' the value taken from InventoryTable.Instance.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub
	
	''' <summary>
	''' Wraps an existing PrimaryKeyRecord and binds it to the same shared table as the
	''' parameterless constructor. What is carried over from that record is decided by the
	''' PrimaryKeyRecord base class.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub
	
	
	' Methods to get and set the value of each Column in this Table

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the column containing the stock code. This corresponds to the <c>Inventory.stockCode</c> field.</returns>
	

	Public Function GetStockCodeValue() As ColumnValue
		' Returns the stored ColumnValue unconverted. Five members name
		' TableUtils.StockCodeColumn: this getter, GetStockCodeFieldValue, both
		' SetStockCodeFieldValue overloads and the StockCode property. If the backing column
		' changes, all five have to change together.
		return(Me.GetValue(TableUtils.StockCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="StockCodeColumn">StockCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetStockCodeValue">GetStockCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value that represents the stock code. This corresponds to the <c>Inventory.stockCode</c> field.
	''' </returns>
	Public Function GetStockCodeFieldValue() As String
		' The text comes straight from ColumnValue.ToString, and this class does no trimming or
		' formatting. The StockCode property returns the same value through separate code, so a
		' change to one must be copied to the other.
		return(Me.GetValue(TableUtils.StockCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.stockCode</c> field.</param>

	Public Sub SetStockCodeFieldValue(ByVal val As ColumnValue)
		' The ColumnValue reaches SetValue exactly as passed. A value read with GetStockCodeValue,
		' NULL included, can therefore be written back unchanged through this overload.
		Me.SetValue(val, TableUtils.StockCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StockCodeColumn">StockCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.stockCode</c> field.</param>
	Public Sub SetStockCodeFieldValue(ByVal val As String)
		' Text columns wrap the string in a new ColumnValue directly. The String overloads of the
		' numeric, Boolean and ID columns in this class go through SetString instead.
		Me.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the InventoryName column. This corresponds to the <c>Inventory.InventoryName</c> field.</returns>
	

	Public Function GetInventoryNameValue() As ColumnValue
		' Same column object as GetInventoryNameFieldValue, both SetInventoryNameFieldValue
		' overloads and the InventoryName property, so these five must change together.
		return(Me.GetValue(TableUtils.InventoryNameColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="InventoryNameColumn">InventoryName</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetInventoryNameValue">GetInventoryNameValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the InventoryName column. This corresponds to the <c>Inventory.InventoryName</c> field.
	''' </returns>
	Public Function GetInventoryNameFieldValue() As String
		' Gives the same text as the InventoryName property getter. The two are separate code
		' paths, so a change to how one converts must be mirrored in the other.
		return(Me.GetValue(TableUtils.InventoryNameColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.InventoryName</c> field.</param>

	Public Sub SetInventoryNameFieldValue(ByVal val As ColumnValue)
		' Use this overload to copy the column from another record's GetInventoryNameValue without
		' a round trip through String.
		Me.SetValue(val, TableUtils.InventoryNameColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="InventoryNameColumn">InventoryName</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.InventoryName</c> field.</param>
	Public Sub SetInventoryNameFieldValue(ByVal val As String)
		' As with the other text columns, the string goes into a new ColumnValue rather than
		' through SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the Onhand column. This corresponds to the <c>Inventory.Onhand</c> field.</returns>
	

	Public Function GetOnhandValue() As ColumnValue
		' Returns the stored value without narrowing it to Double. Pair it with the ColumnValue
		' overload of SetOnhandFieldValue to copy the value as stored.
		return(Me.GetValue(TableUtils.OnhandColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="OnhandColumn">Onhand</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetOnhandValue">GetOnhandValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the Onhand column. This corresponds to the <c>Inventory.Onhand</c> field.
	''' </returns>
	Public Function GetOnhandFieldValue() As Double
		' The result is a Double, so compare stock figures with a tolerance rather than exact
		' equality. For example, adding 0.1 ten times in Double gives 0.9999999999999999, not 1.
		return(Me.GetValue(TableUtils.OnhandColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.Onhand</c> field.</param>

	Public Sub SetOnhandFieldValue(ByVal val As ColumnValue)
		' No conversion happens in this class; the ColumnValue reaches SetValue as passed.
		Me.SetValue(val, TableUtils.OnhandColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="OnhandColumn">Onhand</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Onhand</c> field.</param>

	Public Sub SetOnhandFieldValue(ByVal val As System.String)
		' The String overloads of the text columns wrap the string in a ColumnValue, but this one
		' hands the raw text to SetString. How text such as "12.5" becomes the column's numeric
		' value, and what happens to text that is not a number, is decided by the base class.
		' Every numeric, Boolean and ID column in this class routes its String overload the same
		' way.
		Me.SetString(val, TableUtils.OnhandColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="OnhandColumn">Onhand</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Onhand</c> field.</param>
	Public Sub SetOnhandFieldValue(ByVal val As Double)
		' Has the same effect as assigning the Onhand property.
		Me.SetValue(New ColumnValue(val), TableUtils.OnhandColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="OnhandColumn">Onhand</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Onhand</c> field.</param>
	Public Sub SetOnhandFieldValue(ByVal val As Decimal)
		' The Decimal goes into the ColumnValue as a Decimal. The Onhand property takes only
		' Double, so a Decimal passed there is widened to Double first and can lose digits that
		' this overload keeps.
		Me.SetValue(New ColumnValue(val), TableUtils.OnhandColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="OnhandColumn">Onhand</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Onhand</c> field.</param>
	Public Sub SetOnhandFieldValue(ByVal val As Long)
		' A Long above 9,007,199,254,740,992 (2^53) may have no exact Double. For example,
		' 9,007,199,254,740,993 has none; its nearest Double is 9,007,199,254,740,992, so the
		' Double getter cannot return it unchanged.
		Me.SetValue(New ColumnValue(val), TableUtils.OnhandColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the UnitCode column. This corresponds to the <c>Inventory.UnitCode</c> field.</returns>
	

	Public Function GetUnitCodeValue() As ColumnValue
		' UnitCode is a text column. This getter, GetUnitCodeFieldValue, both
		' SetUnitCodeFieldValue overloads and the UnitCode property all name
		' TableUtils.UnitCodeColumn and have to change together.
		return(Me.GetValue(TableUtils.UnitCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="UnitCodeColumn">UnitCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetUnitCodeValue">GetUnitCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the UnitCode column. This corresponds to the <c>Inventory.UnitCode</c> field.
	''' </returns>
	Public Function GetUnitCodeFieldValue() As String
		' Returns the same text as the UnitCode property, with no trimming or case change applied
		' in this class.
		return(Me.GetValue(TableUtils.UnitCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.UnitCode</c> field.</param>

	Public Sub SetUnitCodeFieldValue(ByVal val As ColumnValue)
		' Hands the ColumnValue to SetValue as given, so a NULL read through GetUnitCodeValue
		' stays NULL when copied back.
		Me.SetValue(val, TableUtils.UnitCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="UnitCodeColumn">UnitCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.UnitCode</c> field.</param>
	Public Sub SetUnitCodeFieldValue(ByVal val As String)
		' The string is wrapped directly, without SetString, as for every text column in this
		' class.
		Me.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the InventoryTypeID column. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</returns>
	

	Public Function GetInventoryTypeIDValue() As ColumnValue
		' InventoryTypeID is read back as a Short, while its setters also accept Double, Decimal,
		' Long and String. This raw getter returns what was stored without narrowing it.
		return(Me.GetValue(TableUtils.InventoryTypeIDColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="InventoryTypeIDColumn">InventoryTypeID</see> column and converts
	''' it to a <c>Short</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetInventoryTypeIDValue">GetInventoryTypeIDValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Short</c> instance containing the value of the InventoryTypeID column. This corresponds to the <c>Inventory.InventoryTypeID</c> field.
	''' </returns>
	Public Function GetInventoryTypeIDFieldValue() As short
		' A Short holds only -32,768 to 32,767, and the setters below accept wider types. Values
		' must therefore be whole numbers inside that range for this getter to give them back.
		return(Me.GetValue(TableUtils.InventoryTypeIDColumn).ToInt16())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</param>

	Public Sub SetInventoryTypeIDFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted, so nothing here narrows it to Short.
		Me.SetValue(val, TableUtils.InventoryTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="InventoryTypeIDColumn">InventoryTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</param>

	Public Sub SetInventoryTypeIDFieldValue(ByVal val As System.String)
		' The text goes to SetString. Whether and how text such as "7" is parsed for this Short
		' column is decided by the base class.
		Me.SetString(val, TableUtils.InventoryTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="InventoryTypeIDColumn">InventoryTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</param>
	Public Sub SetInventoryTypeIDFieldValue(ByVal val As Double)
		' Callers pass whole numbers within -32,768 to 32,767. Values such as 2.5 and 40000 have
		' no Short equivalent for GetInventoryTypeIDFieldValue to return.
		Me.SetValue(New ColumnValue(val), TableUtils.InventoryTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="InventoryTypeIDColumn">InventoryTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</param>
	Public Sub SetInventoryTypeIDFieldValue(ByVal val As Decimal)
		' The same precondition holds for Decimal: 12.0 fits a Short, but 12.5 and 32,768 do not.
		Me.SetValue(New ColumnValue(val), TableUtils.InventoryTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="InventoryTypeIDColumn">InventoryTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.InventoryTypeID</c> field.</param>
	Public Sub SetInventoryTypeIDFieldValue(ByVal val As Long)
		' A Long such as 70,000 lies outside the Short range, so callers keep it within -32,768 to
		' 32,767.
		Me.SetValue(New ColumnValue(val), TableUtils.InventoryTypeIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the PartCode column. This corresponds to the <c>Inventory.PartCode</c> field.</returns>
	

	Public Function GetPartCodeValue() As ColumnValue
		' PartCode is a text column. Its five accessors share TableUtils.PartCodeColumn and change
		' together.
		return(Me.GetValue(TableUtils.PartCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="PartCodeColumn">PartCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetPartCodeValue">GetPartCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the PartCode column. This corresponds to the <c>Inventory.PartCode</c> field.
	''' </returns>
	Public Function GetPartCodeFieldValue() As String
		' Gives the same value as the PartCode property getter.
		return(Me.GetValue(TableUtils.PartCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.PartCode</c> field.</param>

	Public Sub SetPartCodeFieldValue(ByVal val As ColumnValue)
		' Copies the ColumnValue through to SetValue unchanged.
		Me.SetValue(val, TableUtils.PartCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="PartCodeColumn">PartCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.PartCode</c> field.</param>
	Public Sub SetPartCodeFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, as for the other text columns.
		Me.SetValue(New ColumnValue(val), TableUtils.PartCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the UPCCode column. This corresponds to the <c>Inventory.UPCCode</c> field.</returns>
	

	Public Function GetUPCCodeValue() As ColumnValue
		' UPCCode is held as text, so a code with leading zeros such as "0042" keeps them. Reading
		' it as a number would drop them.
		return(Me.GetValue(TableUtils.UPCCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="UPCCodeColumn">UPCCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetUPCCodeValue">GetUPCCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the UPCCode column. This corresponds to the <c>Inventory.UPCCode</c> field.
	''' </returns>
	Public Function GetUPCCodeFieldValue() As String
		' Returns the text as stored; this class applies no length or digit check.
		return(Me.GetValue(TableUtils.UPCCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.UPCCode</c> field.</param>

	Public Sub SetUPCCodeFieldValue(ByVal val As ColumnValue)
		' The ColumnValue is stored as passed, so copying between records keeps the text, leading
		' zeros included.
		Me.SetValue(val, TableUtils.UPCCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="UPCCodeColumn">UPCCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.UPCCode</c> field.</param>
	Public Sub SetUPCCodeFieldValue(ByVal val As String)
		' Any string reaches SetValue here; no length or digit check is made in this class first.
		Me.SetValue(New ColumnValue(val), TableUtils.UPCCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the EANCode column. This corresponds to the <c>Inventory.EANCode</c> field.</returns>
	

	Public Function GetEANCodeValue() As ColumnValue
		' EANCode is also held as text, so leading zeros such as those in "0042" survive a read
		' and write through this class.
		return(Me.GetValue(TableUtils.EANCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="EANCodeColumn">EANCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetEANCodeValue">GetEANCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the EANCode column. This corresponds to the <c>Inventory.EANCode</c> field.
	''' </returns>
	Public Function GetEANCodeFieldValue() As String
		' Returns the text as stored. Converting it to a number would lose leading zeros.
		return(Me.GetValue(TableUtils.EANCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.EANCode</c> field.</param>

	Public Sub SetEANCodeFieldValue(ByVal val As ColumnValue)
		' Hands the ColumnValue on unchanged, so the text form is kept.
		Me.SetValue(val, TableUtils.EANCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="EANCodeColumn">EANCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.EANCode</c> field.</param>
	Public Sub SetEANCodeFieldValue(ByVal val As String)
		' The string is wrapped as given, with no length or digit check in this class.
		Me.SetValue(New ColumnValue(val), TableUtils.EANCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the PrimaryLocation column. This corresponds to the <c>Inventory.PrimaryLocation</c> field.</returns>
	

	Public Function GetPrimaryLocationValue() As ColumnValue
		' PrimaryLocation is a text column read through TableUtils.PrimaryLocationColumn, shared
		' with the PrimaryLocation property and both setters.
		return(Me.GetValue(TableUtils.PrimaryLocationColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="PrimaryLocationColumn">PrimaryLocation</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetPrimaryLocationValue">GetPrimaryLocationValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the PrimaryLocation column. This corresponds to the <c>Inventory.PrimaryLocation</c> field.
	''' </returns>
	Public Function GetPrimaryLocationFieldValue() As String
		' Gives the same text as the PrimaryLocation property getter.
		return(Me.GetValue(TableUtils.PrimaryLocationColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.PrimaryLocation</c> field.</param>

	Public Sub SetPrimaryLocationFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.PrimaryLocationColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="PrimaryLocationColumn">PrimaryLocation</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.PrimaryLocation</c> field.</param>
	Public Sub SetPrimaryLocationFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.PrimaryLocationColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the ManufacturerCode column. This corresponds to the <c>Inventory.ManufacturerCode</c> field.</returns>
	

	Public Function GetManufacturerCodeValue() As ColumnValue
		' ManufacturerCode is a text column. Its five accessors share
		' TableUtils.ManufacturerCodeColumn.
		return(Me.GetValue(TableUtils.ManufacturerCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="ManufacturerCodeColumn">ManufacturerCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetManufacturerCodeValue">GetManufacturerCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the ManufacturerCode column. This corresponds to the <c>Inventory.ManufacturerCode</c> field.
	''' </returns>
	Public Function GetManufacturerCodeFieldValue() As String
		' Gives the same text as the ManufacturerCode property getter.
		return(Me.GetValue(TableUtils.ManufacturerCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.ManufacturerCode</c> field.</param>

	Public Sub SetManufacturerCodeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.ManufacturerCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ManufacturerCodeColumn">ManufacturerCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.ManufacturerCode</c> field.</param>
	Public Sub SetManufacturerCodeFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.ManufacturerCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the DepartmentCode column. This corresponds to the <c>Inventory.DepartmentCode</c> field.</returns>
	

	Public Function GetDepartmentCodeValue() As ColumnValue
		' DepartmentCode is a text column. Its five accessors share
		' TableUtils.DepartmentCodeColumn and change together.
		return(Me.GetValue(TableUtils.DepartmentCodeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="DepartmentCodeColumn">DepartmentCode</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetDepartmentCodeValue">GetDepartmentCodeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the DepartmentCode column. This corresponds to the <c>Inventory.DepartmentCode</c> field.
	''' </returns>
	Public Function GetDepartmentCodeFieldValue() As String
		' Gives the same text as the DepartmentCode property getter.
		return(Me.GetValue(TableUtils.DepartmentCodeColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.DepartmentCode</c> field.</param>

	Public Sub SetDepartmentCodeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.DepartmentCodeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="DepartmentCodeColumn">DepartmentCode</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.DepartmentCode</c> field.</param>
	Public Sub SetDepartmentCodeFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the EconomicOrderQuantity column. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</returns>
	

	Public Function GetEconomicOrderQuantityValue() As ColumnValue
		' EconomicOrderQuantity is a Double column with five setters. This raw getter returns the
		' stored value without converting it.
		return(Me.GetValue(TableUtils.EconomicOrderQuantityColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="EconomicOrderQuantityColumn">EconomicOrderQuantity</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetEconomicOrderQuantityValue">GetEconomicOrderQuantityValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the EconomicOrderQuantity column. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.
	''' </returns>
	Public Function GetEconomicOrderQuantityFieldValue() As Double
		' Returns a Double, so a quantity such as one third cannot be held exactly. Compare
		' results with a tolerance rather than with =.
		return(Me.GetValue(TableUtils.EconomicOrderQuantityColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</param>

	Public Sub SetEconomicOrderQuantityFieldValue(ByVal val As ColumnValue)
		' No conversion happens in this class; the ColumnValue reaches SetValue as passed.
		Me.SetValue(val, TableUtils.EconomicOrderQuantityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="EconomicOrderQuantityColumn">EconomicOrderQuantity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</param>

	Public Sub SetEconomicOrderQuantityFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed into this numeric column.
		Me.SetString(val, TableUtils.EconomicOrderQuantityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="EconomicOrderQuantityColumn">EconomicOrderQuantity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</param>
	Public Sub SetEconomicOrderQuantityFieldValue(ByVal val As Double)
		' Has the same effect as assigning the EconomicOrderQuantity property.
		Me.SetValue(New ColumnValue(val), TableUtils.EconomicOrderQuantityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="EconomicOrderQuantityColumn">EconomicOrderQuantity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</param>
	Public Sub SetEconomicOrderQuantityFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal in the ColumnValue. The property would first widen it to
		' Double.
		Me.SetValue(New ColumnValue(val), TableUtils.EconomicOrderQuantityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="EconomicOrderQuantityColumn">EconomicOrderQuantity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.EconomicOrderQuantity</c> field.</param>
	Public Sub SetEconomicOrderQuantityFieldValue(ByVal val As Long)
		' Longs above 2^53 (9,007,199,254,740,992) may have no exact Double, so the Double getter
		' may not return them unchanged.
		Me.SetValue(New ColumnValue(val), TableUtils.EconomicOrderQuantityColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the LeadTime column. This corresponds to the <c>Inventory.LeadTime</c> field.</returns>
	

	Public Function GetLeadTimeValue() As ColumnValue
		' LeadTime is a Double column. No unit is recorded or converted in this class, and the
		' number is stored as given.
		return(Me.GetValue(TableUtils.LeadTimeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="LeadTimeColumn">LeadTime</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetLeadTimeValue">GetLeadTimeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the LeadTime column. This corresponds to the <c>Inventory.LeadTime</c> field.
	''' </returns>
	Public Function GetLeadTimeFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.LeadTimeColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.LeadTime</c> field.</param>

	Public Sub SetLeadTimeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.LeadTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LeadTimeColumn">LeadTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LeadTime</c> field.</param>

	Public Sub SetLeadTimeFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed into this numeric column.
		Me.SetString(val, TableUtils.LeadTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LeadTimeColumn">LeadTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LeadTime</c> field.</param>
	Public Sub SetLeadTimeFieldValue(ByVal val As Double)
		' Has the same effect as assigning the LeadTime property.
		Me.SetValue(New ColumnValue(val), TableUtils.LeadTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LeadTimeColumn">LeadTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LeadTime</c> field.</param>
	Public Sub SetLeadTimeFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The LeadTime property would first widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.LeadTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LeadTimeColumn">LeadTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LeadTime</c> field.</param>
	Public Sub SetLeadTimeFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.LeadTimeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the WeightPerUnit column. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</returns>
	

	Public Function GetWeightPerUnitValue() As ColumnValue
		' WeightPerUnit is a Double column. No unit is recorded or converted in this class.
		return(Me.GetValue(TableUtils.WeightPerUnitColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="WeightPerUnitColumn">WeightPerUnit</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetWeightPerUnitValue">GetWeightPerUnitValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the WeightPerUnit column. This corresponds to the <c>Inventory.WeightPerUnit</c> field.
	''' </returns>
	Public Function GetWeightPerUnitFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.WeightPerUnitColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</param>

	Public Sub SetWeightPerUnitFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.WeightPerUnitColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="WeightPerUnitColumn">WeightPerUnit</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</param>

	Public Sub SetWeightPerUnitFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed into this numeric column.
		Me.SetString(val, TableUtils.WeightPerUnitColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="WeightPerUnitColumn">WeightPerUnit</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</param>
	Public Sub SetWeightPerUnitFieldValue(ByVal val As Double)
		' Has the same effect as assigning the WeightPerUnit property.
		Me.SetValue(New ColumnValue(val), TableUtils.WeightPerUnitColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="WeightPerUnitColumn">WeightPerUnit</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</param>
	Public Sub SetWeightPerUnitFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The WeightPerUnit property would first widen it to
		' Double.
		Me.SetValue(New ColumnValue(val), TableUtils.WeightPerUnitColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="WeightPerUnitColumn">WeightPerUnit</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.WeightPerUnit</c> field.</param>
	Public Sub SetWeightPerUnitFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.WeightPerUnitColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the Dimentions column. This corresponds to the <c>Inventory.Dimentions</c> field.</returns>
	

	Public Function GetDimentionsValue() As ColumnValue
		' Dimentions is a single text column, so any parts inside it are not split or checked by
		' this class.
		return(Me.GetValue(TableUtils.DimentionsColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="DimentionsColumn">Dimentions</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetDimentionsValue">GetDimentionsValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the Dimentions column. This corresponds to the <c>Inventory.Dimentions</c> field.
	''' </returns>
	Public Function GetDimentionsFieldValue() As String
		' Returns the whole stored text, as the Dimentions property does.
		return(Me.GetValue(TableUtils.DimentionsColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.Dimentions</c> field.</param>

	Public Sub SetDimentionsFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.DimentionsColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="DimentionsColumn">Dimentions</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.Dimentions</c> field.</param>
	Public Sub SetDimentionsFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.DimentionsColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the AverageCost column. This corresponds to the <c>Inventory.AverageCost</c> field.</returns>
	

	Public Function GetAverageCostValue() As ColumnValue
		' AverageCost is read back as a Double. Use this raw getter to see the stored value before
		' it is narrowed to Double.
		return(Me.GetValue(TableUtils.AverageCostColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="AverageCostColumn">AverageCost</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetAverageCostValue">GetAverageCostValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the AverageCost column. This corresponds to the <c>Inventory.AverageCost</c> field.
	''' </returns>
	Public Function GetAverageCostFieldValue() As Double
		' Money in Double is approximate: 0.1 + 0.2 gives 0.30000000000000004. Round totals built
		' from this value before showing or comparing them.
		return(Me.GetValue(TableUtils.AverageCostColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.AverageCost</c> field.</param>

	Public Sub SetAverageCostFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted, so a stored Decimal stays Decimal.
		Me.SetValue(val, TableUtils.AverageCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="AverageCostColumn">AverageCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.AverageCost</c> field.</param>

	Public Sub SetAverageCostFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how a figure such as "19.99" is parsed.
		Me.SetString(val, TableUtils.AverageCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="AverageCostColumn">AverageCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.AverageCost</c> field.</param>
	Public Sub SetAverageCostFieldValue(ByVal val As Double)
		' Has the same effect as assigning the AverageCost property.
		Me.SetValue(New ColumnValue(val), TableUtils.AverageCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="AverageCostColumn">AverageCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.AverageCost</c> field.</param>
	Public Sub SetAverageCostFieldValue(ByVal val As Decimal)
		' For an exact figure such as 19.99, pass a Decimal here. The AverageCost property accepts
		' only Double and would widen the Decimal first.
		Me.SetValue(New ColumnValue(val), TableUtils.AverageCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="AverageCostColumn">AverageCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.AverageCost</c> field.</param>
	Public Sub SetAverageCostFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.AverageCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the FIFOCost column. This corresponds to the <c>Inventory.FIFOCost</c> field.</returns>
	

	Public Function GetFIFOCostValue() As ColumnValue
		' FIFOCost is read back as a Double. This raw getter returns the stored value unnarrowed.
		return(Me.GetValue(TableUtils.FIFOCostColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="FIFOCostColumn">FIFOCost</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetFIFOCostValue">GetFIFOCostValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the FIFOCost column. This corresponds to the <c>Inventory.FIFOCost</c> field.
	''' </returns>
	Public Function GetFIFOCostFieldValue() As Double
		' Double arithmetic is approximate (0.1 + 0.2 gives 0.30000000000000004), so round costs
		' derived from this value.
		return(Me.GetValue(TableUtils.FIFOCostColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.FIFOCost</c> field.</param>

	Public Sub SetFIFOCostFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.FIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FIFOCostColumn">FIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FIFOCost</c> field.</param>

	Public Sub SetFIFOCostFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.FIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FIFOCostColumn">FIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FIFOCost</c> field.</param>
	Public Sub SetFIFOCostFieldValue(ByVal val As Double)
		' Has the same effect as assigning the FIFOCost property.
		Me.SetValue(New ColumnValue(val), TableUtils.FIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FIFOCostColumn">FIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FIFOCost</c> field.</param>
	Public Sub SetFIFOCostFieldValue(ByVal val As Decimal)
		' Use this overload to keep an exact Decimal cost. The property widens to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.FIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FIFOCostColumn">FIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FIFOCost</c> field.</param>
	Public Sub SetFIFOCostFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.FIFOCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the LIFOCost column. This corresponds to the <c>Inventory.LIFOCost</c> field.</returns>
	

	Public Function GetLIFOCostValue() As ColumnValue
		' LIFOCost is read back as a Double. This raw getter returns the stored value unnarrowed.
		return(Me.GetValue(TableUtils.LIFOCostColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="LIFOCostColumn">LIFOCost</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetLIFOCostValue">GetLIFOCostValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the LIFOCost column. This corresponds to the <c>Inventory.LIFOCost</c> field.
	''' </returns>
	Public Function GetLIFOCostFieldValue() As Double
		' Double arithmetic is approximate (0.1 + 0.2 gives 0.30000000000000004), so round costs
		' derived from this value.
		return(Me.GetValue(TableUtils.LIFOCostColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.LIFOCost</c> field.</param>

	Public Sub SetLIFOCostFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.LIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LIFOCostColumn">LIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LIFOCost</c> field.</param>

	Public Sub SetLIFOCostFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.LIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LIFOCostColumn">LIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LIFOCost</c> field.</param>
	Public Sub SetLIFOCostFieldValue(ByVal val As Double)
		' Has the same effect as assigning the LIFOCost property.
		Me.SetValue(New ColumnValue(val), TableUtils.LIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LIFOCostColumn">LIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LIFOCost</c> field.</param>
	Public Sub SetLIFOCostFieldValue(ByVal val As Decimal)
		' Use this overload to keep an exact Decimal cost. The property widens to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.LIFOCostColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="LIFOCostColumn">LIFOCost</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.LIFOCost</c> field.</param>
	Public Sub SetLIFOCostFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.LIFOCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the SetupTime column. This corresponds to the <c>Inventory.SetupTime</c> field.</returns>
	

	Public Function GetSetupTimeValue() As ColumnValue
		' SetupTime is a Double column. No unit is recorded or converted in this class.
		return(Me.GetValue(TableUtils.SetupTimeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="SetupTimeColumn">SetupTime</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetSetupTimeValue">GetSetupTimeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the SetupTime column. This corresponds to the <c>Inventory.SetupTime</c> field.
	''' </returns>
	Public Function GetSetupTimeFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.SetupTimeColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.SetupTime</c> field.</param>

	Public Sub SetSetupTimeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.SetupTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SetupTimeColumn">SetupTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SetupTime</c> field.</param>

	Public Sub SetSetupTimeFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.SetupTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SetupTimeColumn">SetupTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SetupTime</c> field.</param>
	Public Sub SetSetupTimeFieldValue(ByVal val As Double)
		' Has the same effect as assigning the SetupTime property.
		Me.SetValue(New ColumnValue(val), TableUtils.SetupTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SetupTimeColumn">SetupTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SetupTime</c> field.</param>
	Public Sub SetSetupTimeFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The property would widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.SetupTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SetupTimeColumn">SetupTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SetupTime</c> field.</param>
	Public Sub SetSetupTimeFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.SetupTimeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the StandardTime column. This corresponds to the <c>Inventory.StandardTime</c> field.</returns>
	

	Public Function GetStandardTimeValue() As ColumnValue
		' StandardTime is a Double column. No unit is recorded or converted in this class.
		return(Me.GetValue(TableUtils.StandardTimeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="StandardTimeColumn">StandardTime</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetStandardTimeValue">GetStandardTimeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the StandardTime column. This corresponds to the <c>Inventory.StandardTime</c> field.
	''' </returns>
	Public Function GetStandardTimeFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.StandardTimeColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.StandardTime</c> field.</param>

	Public Sub SetStandardTimeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.StandardTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StandardTimeColumn">StandardTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.StandardTime</c> field.</param>

	Public Sub SetStandardTimeFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.StandardTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StandardTimeColumn">StandardTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.StandardTime</c> field.</param>
	Public Sub SetStandardTimeFieldValue(ByVal val As Double)
		' Has the same effect as assigning the StandardTime property.
		Me.SetValue(New ColumnValue(val), TableUtils.StandardTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StandardTimeColumn">StandardTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.StandardTime</c> field.</param>
	Public Sub SetStandardTimeFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The property would widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.StandardTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StandardTimeColumn">StandardTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.StandardTime</c> field.</param>
	Public Sub SetStandardTimeFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.StandardTimeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the CycleTime column. This corresponds to the <c>Inventory.CycleTime</c> field.</returns>
	

	Public Function GetCycleTimeValue() As ColumnValue
		' CycleTime is a Double column. No unit is recorded or converted in this class.
		return(Me.GetValue(TableUtils.CycleTimeColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="CycleTimeColumn">CycleTime</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetCycleTimeValue">GetCycleTimeValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the CycleTime column. This corresponds to the <c>Inventory.CycleTime</c> field.
	''' </returns>
	Public Function GetCycleTimeFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.CycleTimeColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.CycleTime</c> field.</param>

	Public Sub SetCycleTimeFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.CycleTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="CycleTimeColumn">CycleTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.CycleTime</c> field.</param>

	Public Sub SetCycleTimeFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.CycleTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="CycleTimeColumn">CycleTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.CycleTime</c> field.</param>
	Public Sub SetCycleTimeFieldValue(ByVal val As Double)
		' Has the same effect as assigning the CycleTime property.
		Me.SetValue(New ColumnValue(val), TableUtils.CycleTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="CycleTimeColumn">CycleTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.CycleTime</c> field.</param>
	Public Sub SetCycleTimeFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The property would widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.CycleTimeColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="CycleTimeColumn">CycleTime</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.CycleTime</c> field.</param>
	Public Sub SetCycleTimeFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.CycleTimeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the SafetyStock column. This corresponds to the <c>Inventory.SafetyStock</c> field.</returns>
	

	Public Function GetSafetyStockValue() As ColumnValue
		' SafetyStock is a Double column with five setters. This raw getter returns the stored
		' value unnarrowed.
		return(Me.GetValue(TableUtils.SafetyStockColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="SafetyStockColumn">SafetyStock</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetSafetyStockValue">GetSafetyStockValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the SafetyStock column. This corresponds to the <c>Inventory.SafetyStock</c> field.
	''' </returns>
	Public Function GetSafetyStockFieldValue() As Double
		' Returns a Double. When comparing it with Onhand, use a tolerance, since both come back
		' as approximate Doubles.
		return(Me.GetValue(TableUtils.SafetyStockColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.SafetyStock</c> field.</param>

	Public Sub SetSafetyStockFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.SafetyStockColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SafetyStockColumn">SafetyStock</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SafetyStock</c> field.</param>

	Public Sub SetSafetyStockFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.SafetyStockColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SafetyStockColumn">SafetyStock</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SafetyStock</c> field.</param>
	Public Sub SetSafetyStockFieldValue(ByVal val As Double)
		' Has the same effect as assigning the SafetyStock property.
		Me.SetValue(New ColumnValue(val), TableUtils.SafetyStockColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SafetyStockColumn">SafetyStock</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SafetyStock</c> field.</param>
	Public Sub SetSafetyStockFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The property would widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.SafetyStockColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="SafetyStockColumn">SafetyStock</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.SafetyStock</c> field.</param>
	Public Sub SetSafetyStockFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.SafetyStockColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the ManufacturingCapacity column. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</returns>
	

	Public Function GetManufacturingCapacityValue() As ColumnValue
		' ManufacturingCapacity is a Double column. This raw getter returns the stored value
		' unnarrowed.
		return(Me.GetValue(TableUtils.ManufacturingCapacityColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="ManufacturingCapacityColumn">ManufacturingCapacity</see> column and converts
	''' it to a <c>Double</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetManufacturingCapacityValue">GetManufacturingCapacityValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Double</c> instance containing the value of the ManufacturingCapacity column. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.
	''' </returns>
	Public Function GetManufacturingCapacityFieldValue() As Double
		' Returns a Double, so compare with a tolerance rather than exact equality.
		return(Me.GetValue(TableUtils.ManufacturingCapacityColumn).ToDouble())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</param>

	Public Sub SetManufacturingCapacityFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.ManufacturingCapacityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ManufacturingCapacityColumn">ManufacturingCapacity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</param>

	Public Sub SetManufacturingCapacityFieldValue(ByVal val As System.String)
		' Raw text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.ManufacturingCapacityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ManufacturingCapacityColumn">ManufacturingCapacity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</param>
	Public Sub SetManufacturingCapacityFieldValue(ByVal val As Double)
		' Has the same effect as assigning the ManufacturingCapacity property.
		Me.SetValue(New ColumnValue(val), TableUtils.ManufacturingCapacityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ManufacturingCapacityColumn">ManufacturingCapacity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</param>
	Public Sub SetManufacturingCapacityFieldValue(ByVal val As Decimal)
		' Keeps the Decimal as a Decimal. The property would widen it to Double.
		Me.SetValue(New ColumnValue(val), TableUtils.ManufacturingCapacityColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ManufacturingCapacityColumn">ManufacturingCapacity</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.ManufacturingCapacity</c> field.</param>
	Public Sub SetManufacturingCapacityFieldValue(ByVal val As Long)
		' Longs above 2^53 may not come back exactly through the Double getter.
		Me.SetValue(New ColumnValue(val), TableUtils.ManufacturingCapacityColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the Status column. This corresponds to the <c>Inventory.Status</c> field.</returns>
	

	Public Function GetStatusValue() As ColumnValue
		' Status is a free text column. This class checks no list of allowed values on read or
		' write.
		return(Me.GetValue(TableUtils.StatusColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="StatusColumn">Status</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetStatusValue">GetStatusValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the Status column. This corresponds to the <c>Inventory.Status</c> field.
	''' </returns>
	Public Function GetStatusFieldValue() As String
		' Gives the same text as the Status property getter. Comparisons against it are as
		' case-sensitive as the caller's own string comparison.
		return(Me.GetValue(TableUtils.StatusColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.Status</c> field.</param>

	Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.StatusColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="StatusColumn">Status</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.Status</c> field.</param>
	Public Sub SetStatusFieldValue(ByVal val As String)
		' Any string is wrapped and stored; no allowed-value check is made here.
		Me.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the ABC column. This corresponds to the <c>Inventory.ABC</c> field.</returns>
	

	Public Function GetABCValue() As ColumnValue
		' ABC is a text column. Its five accessors share TableUtils.ABCColumn and change together.
		return(Me.GetValue(TableUtils.ABCColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="ABCColumn">ABC</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetABCValue">GetABCValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the ABC column. This corresponds to the <c>Inventory.ABC</c> field.
	''' </returns>
	Public Function GetABCFieldValue() As String
		' Gives the same text as the ABC property getter.
		return(Me.GetValue(TableUtils.ABCColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.ABC</c> field.</param>

	Public Sub SetABCFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.ABCColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ABCColumn">ABC</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.ABC</c> field.</param>
	Public Sub SetABCFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.ABCColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the FinishedProduct column. This corresponds to the <c>Inventory.FinishedProduct</c> field.</returns>
	

	Public Function GetFinishedProductValue() As ColumnValue
		' FinishedProduct is read back as a Boolean. This raw getter returns what was stored, NULL
		' included, before that conversion.
		return(Me.GetValue(TableUtils.FinishedProductColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="FinishedProductColumn">FinishedProduct</see> column and converts
	''' it to a <c>Boolean</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetFinishedProductValue">GetFinishedProductValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Boolean</c> instance containing the value of the FinishedProduct column. This corresponds to the <c>Inventory.FinishedProduct</c> field.
	''' </returns>
	Public Function GetFinishedProductFieldValue() As Boolean
		' A Boolean has only two values, so a NULL column can only be told apart through
		' GetFinishedProductValue.
		return(Me.GetValue(TableUtils.FinishedProductColumn).ToBoolean())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.FinishedProduct</c> field.</param>

	Public Sub SetFinishedProductFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.FinishedProductColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FinishedProductColumn">FinishedProduct</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FinishedProduct</c> field.</param>

	Public Sub SetFinishedProductFieldValue(ByVal val As System.String)
		' The text goes to SetString. Which spellings count as true or false is decided by the
		' base class, not here.
		Me.SetString(val, TableUtils.FinishedProductColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="FinishedProductColumn">FinishedProduct</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.FinishedProduct</c> field.</param>
	Public Sub SetFinishedProductFieldValue(ByVal val As Boolean)
		' Has the same effect as assigning the FinishedProduct property.
		Me.SetValue(New ColumnValue(val), TableUtils.FinishedProductColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the PurchasedMaterial column. This corresponds to the <c>Inventory.PurchasedMaterial</c> field.</returns>
	

	Public Function GetPurchasedMaterialValue() As ColumnValue
		' PurchasedMaterial is read back as a Boolean. This raw getter keeps a NULL visible.
		return(Me.GetValue(TableUtils.PurchasedMaterialColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="PurchasedMaterialColumn">PurchasedMaterial</see> column and converts
	''' it to a <c>Boolean</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetPurchasedMaterialValue">GetPurchasedMaterialValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Boolean</c> instance containing the value of the PurchasedMaterial column. This corresponds to the <c>Inventory.PurchasedMaterial</c> field.
	''' </returns>
	Public Function GetPurchasedMaterialFieldValue() As Boolean
		' A Boolean has only two values, so a NULL column can only be told apart through
		' GetPurchasedMaterialValue.
		return(Me.GetValue(TableUtils.PurchasedMaterialColumn).ToBoolean())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.PurchasedMaterial</c> field.</param>

	Public Sub SetPurchasedMaterialFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.PurchasedMaterialColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="PurchasedMaterialColumn">PurchasedMaterial</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.PurchasedMaterial</c> field.</param>

	Public Sub SetPurchasedMaterialFieldValue(ByVal val As System.String)
		' The text goes to SetString. Which spellings count as true or false is decided by the
		' base class.
		Me.SetString(val, TableUtils.PurchasedMaterialColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="PurchasedMaterialColumn">PurchasedMaterial</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.PurchasedMaterial</c> field.</param>
	Public Sub SetPurchasedMaterialFieldValue(ByVal val As Boolean)
		' Has the same effect as assigning the PurchasedMaterial property.
		Me.SetValue(New ColumnValue(val), TableUtils.PurchasedMaterialColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the Notes column. This corresponds to the <c>Inventory.Notes</c> field.</returns>
	

	Public Function GetNotesValue() As ColumnValue
		' Notes is a text column with no length check in this class.
		return(Me.GetValue(TableUtils.NotesColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="NotesColumn">Notes</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetNotesValue">GetNotesValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the Notes column. This corresponds to the <c>Inventory.Notes</c> field.
	''' </returns>
	Public Function GetNotesFieldValue() As String
		' Gives the same text as the Notes property getter.
		return(Me.GetValue(TableUtils.NotesColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.Notes</c> field.</param>

	Public Sub SetNotesFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.NotesColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="NotesColumn">Notes</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.Notes</c> field.</param>
	Public Sub SetNotesFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the Active column. This corresponds to the <c>Inventory.Active</c> field.</returns>
	

	Public Function GetActiveValue() As ColumnValue
		' Active is read back as a Boolean. This raw getter keeps a NULL visible.
		return(Me.GetValue(TableUtils.ActiveColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="ActiveColumn">Active</see> column and converts
	''' it to a <c>Boolean</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetActiveValue">GetActiveValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Boolean</c> instance containing the value of the Active column. This corresponds to the <c>Inventory.Active</c> field.
	''' </returns>
	Public Function GetActiveFieldValue() As Boolean
		' A Boolean has only two values, so a NULL column can only be told apart through
		' GetActiveValue.
		return(Me.GetValue(TableUtils.ActiveColumn).ToBoolean())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.Active</c> field.</param>

	Public Sub SetActiveFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.ActiveColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ActiveColumn">Active</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Active</c> field.</param>

	Public Sub SetActiveFieldValue(ByVal val As System.String)
		' The text goes to SetString. Which spellings count as true or false is decided by the
		' base class.
		Me.SetString(val, TableUtils.ActiveColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="ActiveColumn">Active</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.Active</c> field.</param>
	Public Sub SetActiveFieldValue(ByVal val As Boolean)
		' Has the same effect as assigning the Active property.
		Me.SetValue(New ColumnValue(val), TableUtils.ActiveColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the BOMTypeID column. This corresponds to the <c>Inventory.BOMTypeID</c> field.</returns>
	

	Public Function GetBOMTypeIDValue() As ColumnValue
		' BOMTypeID is read back as a Short, while its setters accept wider types. This raw getter
		' returns what was stored without narrowing it.
		return(Me.GetValue(TableUtils.BOMTypeIDColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="BOMTypeIDColumn">BOMTypeID</see> column and converts
	''' it to a <c>Short</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetBOMTypeIDValue">GetBOMTypeIDValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Short</c> instance containing the value of the BOMTypeID column. This corresponds to the <c>Inventory.BOMTypeID</c> field.
	''' </returns>
	Public Function GetBOMTypeIDFieldValue() As short
		' A Short holds -32,768 to 32,767, so stored values must be whole numbers in that range
		' for this getter to return them.
		return(Me.GetValue(TableUtils.BOMTypeIDColumn).ToInt16())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.BOMTypeID</c> field.</param>

	Public Sub SetBOMTypeIDFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted, so nothing here narrows it to Short.
		Me.SetValue(val, TableUtils.BOMTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="BOMTypeIDColumn">BOMTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.BOMTypeID</c> field.</param>

	Public Sub SetBOMTypeIDFieldValue(ByVal val As System.String)
		' The text goes to SetString, which decides how it is parsed for this Short column.
		Me.SetString(val, TableUtils.BOMTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="BOMTypeIDColumn">BOMTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.BOMTypeID</c> field.</param>
	Public Sub SetBOMTypeIDFieldValue(ByVal val As Double)
		' Callers pass whole numbers within the Short range. For example, 3.5 and 40000 have no
		' Short equivalent.
		Me.SetValue(New ColumnValue(val), TableUtils.BOMTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="BOMTypeIDColumn">BOMTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.BOMTypeID</c> field.</param>
	Public Sub SetBOMTypeIDFieldValue(ByVal val As Decimal)
		' Decimal values must also be whole and within -32,768 to 32,767 to fit a Short.
		Me.SetValue(New ColumnValue(val), TableUtils.BOMTypeIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="BOMTypeIDColumn">BOMTypeID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.BOMTypeID</c> field.</param>
	Public Sub SetBOMTypeIDFieldValue(ByVal val As Long)
		' A Long such as 70,000 is outside the Short range.
		Me.SetValue(New ColumnValue(val), TableUtils.BOMTypeIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the BOMNotes column. This corresponds to the <c>Inventory.BOMNotes</c> field.</returns>
	

	Public Function GetBOMNotesValue() As ColumnValue
		' BOMNotes is a text column with no length check in this class.
		return(Me.GetValue(TableUtils.BOMNotesColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="BOMNotesColumn">BOMNotes</see> column and converts
	''' it to a string representation. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	''' value returned by <see cref="GetBOMNotesValue">GetBOMNotesValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A string representation of the value of the BOMNotes column. This corresponds to the <c>Inventory.BOMNotes</c> field.
	''' </returns>
	Public Function GetBOMNotesFieldValue() As String
		' Gives the same text as the BOMNotes property getter.
		return(Me.GetValue(TableUtils.BOMNotesColumn).ToString())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.BOMNotes</c> field.</param>

	Public Sub SetBOMNotesFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unchanged, NULL included.
		Me.SetValue(val, TableUtils.BOMNotesColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="BOMNotesColumn">BOMNotes</see> column to the specified value.
	''' </summary>
	''' <param name="val">The new value. This corresponds to the <c>Inventory.BOMNotes</c> field.</param>
	Public Sub SetBOMNotesFieldValue(ByVal val As String)
		' Wrapped directly in a ColumnValue, without SetString.
		Me.SetValue(New ColumnValue(val), TableUtils.BOMNotesColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the GLIncomeAccountID column. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</returns>
	

	Public Function GetGLIncomeAccountIDValue() As ColumnValue
		' GLIncomeAccountID is read back as an Integer, while its setters accept Double, Decimal
		' and Long. This raw getter returns the stored value unnarrowed.
		return(Me.GetValue(TableUtils.GLIncomeAccountIDColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="GLIncomeAccountIDColumn">GLIncomeAccountID</see> column and converts
	''' it to a <c>Integer</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetGLIncomeAccountIDValue">GetGLIncomeAccountIDValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Integer</c> instance containing the value of the GLIncomeAccountID column. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.
	''' </returns>
	Public Function GetGLIncomeAccountIDFieldValue() As integer
		' An Integer holds -2,147,483,648 to 2,147,483,647, so stored values must be whole numbers
		' in that range for this getter to return them.
		return(Me.GetValue(TableUtils.GLIncomeAccountIDColumn).ToInt32())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</param>

	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLIncomeAccountIDColumn">GLIncomeAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</param>

	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As System.String)
		' The text goes to SetString, which decides how it is parsed for this Integer column.
		Me.SetString(val, TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLIncomeAccountIDColumn">GLIncomeAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</param>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Double)
		' Callers pass whole numbers. A value such as 101.5 has no Integer equivalent for the
		' getter to return.
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLIncomeAccountIDColumn">GLIncomeAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</param>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Decimal)
		' Decimal values must be whole and within the Integer range.
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLIncomeAccountIDColumn">GLIncomeAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLIncomeAccountID</c> field.</param>
	Public Sub SetGLIncomeAccountIDFieldValue(ByVal val As Long)
		' A Long such as 3,000,000,000 exceeds the Integer maximum of 2,147,483,647.
		Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the GLCostOfSoldAccountID column. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</returns>
	

	Public Function GetGLCostOfSoldAccountIDValue() As ColumnValue
		' GLCostOfSoldAccountID is read back as an Integer. This raw getter returns the stored
		' value unnarrowed.
		return(Me.GetValue(TableUtils.GLCostOfSoldAccountIDColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="GLCostOfSoldAccountIDColumn">GLCostOfSoldAccountID</see> column and converts
	''' it to a <c>Integer</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetGLCostOfSoldAccountIDValue">GetGLCostOfSoldAccountIDValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Integer</c> instance containing the value of the GLCostOfSoldAccountID column. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.
	''' </returns>
	Public Function GetGLCostOfSoldAccountIDFieldValue() As integer
		' Stored values must be whole and within -2,147,483,648 to 2,147,483,647 for this getter
		' to return them.
		return(Me.GetValue(TableUtils.GLCostOfSoldAccountIDColumn).ToInt32())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</param>

	Public Sub SetGLCostOfSoldAccountIDFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.GLCostOfSoldAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLCostOfSoldAccountIDColumn">GLCostOfSoldAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</param>

	Public Sub SetGLCostOfSoldAccountIDFieldValue(ByVal val As System.String)
		' The text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.GLCostOfSoldAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLCostOfSoldAccountIDColumn">GLCostOfSoldAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</param>
	Public Sub SetGLCostOfSoldAccountIDFieldValue(ByVal val As Double)
		' Callers pass whole numbers. A fractional value has no Integer equivalent.
		Me.SetValue(New ColumnValue(val), TableUtils.GLCostOfSoldAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLCostOfSoldAccountIDColumn">GLCostOfSoldAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</param>
	Public Sub SetGLCostOfSoldAccountIDFieldValue(ByVal val As Decimal)
		' Decimal values must be whole and within the Integer range.
		Me.SetValue(New ColumnValue(val), TableUtils.GLCostOfSoldAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLCostOfSoldAccountIDColumn">GLCostOfSoldAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLCostOfSoldAccountID</c> field.</param>
	Public Sub SetGLCostOfSoldAccountIDFieldValue(ByVal val As Long)
		' A Long above 2,147,483,647 does not fit the Integer getter.
		Me.SetValue(New ColumnValue(val), TableUtils.GLCostOfSoldAccountIDColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.GetValue">GetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object 
	''' and casts the resulting object to a <c>ColumnValue</c> object.</remarks>
	''' <returns>A <c>ColumnValue</c> object that contains the value of the GLInventoryAccountID column. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</returns>
	

	Public Function GetGLInventoryAccountIDValue() As ColumnValue
		' GLInventoryAccountID is read back as an Integer. This raw getter returns the stored
		' value unnarrowed.
		return(Me.GetValue(TableUtils.GLInventoryAccountIDColumn))
	End Function

	''' <summary>
	''' Fetches the value of the <c>ColumnValue</c> in the <see cref="GLInventoryAccountIDColumn">GLInventoryAccountID</see> column and converts
	''' it to a <c>Integer</c> instance. Note that this method does not convert the column value to the specified 
	''' type, and this method throws an exception when the value of the column is <c>NULL</c>. 
	''' It is the responsibility of the developer to know that the column is not set to <c>NULL</c> before calling 
	''' the method, and, if necessary, check the <see cref="BaseClasses.Data.ColumnValue.IsNull">IsNull</see> property on the 
	'''	value returned by <see cref="GetGLInventoryAccountIDValue">GetGLInventoryAccountIDValue()</see> before calling this method.
	'''	</summary>
	''' <returns>
	''' A <c>Integer</c> instance containing the value of the GLInventoryAccountID column. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.
	''' </returns>
	Public Function GetGLInventoryAccountIDFieldValue() As integer
		' Stored values must be whole and within -2,147,483,648 to 2,147,483,647 for this getter
		' to return them.
		return(Me.GetValue(TableUtils.GLInventoryAccountIDColumn).ToInt32())
	End Function

	''' <summary>
	''' This is a convenience method that provides direct assignment to the value of the associated column.
	''' </summary>
	''' <remarks>This method internally calls the <see cref="BaseClasses.Data.BaseRecord.SetValue">SetValue</see> 
	''' method of the underlying <see cref="BaseClasses.Data.BaseRecord.Table">Table</see> object.</remarks>
	''' <param name="val">a <c>ColumnValue</c> object that represents the new value. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</param>

	Public Sub SetGLInventoryAccountIDFieldValue(ByVal val As ColumnValue)
		' Passes the ColumnValue on unconverted.
		Me.SetValue(val, TableUtils.GLInventoryAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLInventoryAccountIDColumn">GLInventoryAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</param>

	Public Sub SetGLInventoryAccountIDFieldValue(ByVal val As System.String)
		' The text goes to SetString, which decides how it is parsed.
		Me.SetString(val, TableUtils.GLInventoryAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLInventoryAccountIDColumn">GLInventoryAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</param>
	Public Sub SetGLInventoryAccountIDFieldValue(ByVal val As Double)
		' Callers pass whole numbers. A fractional value has no Integer equivalent.
		Me.SetValue(New ColumnValue(val), TableUtils.GLInventoryAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLInventoryAccountIDColumn">GLInventoryAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</param>
	Public Sub SetGLInventoryAccountIDFieldValue(ByVal val As Decimal)
		' Decimal values must be whole and within the Integer range.
		Me.SetValue(New ColumnValue(val), TableUtils.GLInventoryAccountIDColumn)
	End Sub

	''' <summary>
	''' Sets the value of the <see cref="GLInventoryAccountIDColumn">GLInventoryAccountID</see> column to the specified value.
	''' </summary>
	''' <param name="val">the new value. This corresponds to the <c>Inventory.GLInventoryAccountID</c> field.</param>
	Public Sub SetGLInventoryAccountIDFieldValue(ByVal val As Long)
		' A Long above 2,147,483,647 does not fit the Integer getter.
		Me.SetValue(New ColumnValue(val), TableUtils.GLInventoryAccountIDColumn)
	End Sub


	''' <summary>
	''' Each property repeats the matching Get...FieldValue method and the typed Set...FieldValue
	''' overload as separate code. A change to the column or the conversion must be made in both
	''' places.
	''' </summary>
	Public Property StockCode() As String
		Get
			Return Me.GetValue(TableUtils.StockCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetInventoryNameFieldValue and its String setter do.
	''' </summary>
	Public Property InventoryName() As String
		Get
			Return Me.GetValue(TableUtils.InventoryNameColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.InventoryNameColumn)
		End Set
	End Property

	''' <summary>
	''' Accepts only Double. Decimal and Long arguments are widened to Double by VB before the
	''' setter runs, so use SetOnhandFieldValue(Decimal) to store an exact Decimal.
	''' </summary>
	Public Property Onhand() As Double
		Get
			Return Me.GetValue(TableUtils.OnhandColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.OnhandColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetUnitCodeFieldValue and its String setter do.
	''' </summary>
	Public Property UnitCode() As String
		Get
			Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Typed as Short, which is narrower than the setter overloads. Under Option Strict On, an
	''' Integer argument needs CShort, and CShort(40000) throws an OverflowException before the
	''' setter runs.
	''' </summary>
	Public Property InventoryTypeID() As short
		Get
			Return Me.GetValue(TableUtils.InventoryTypeIDColumn).ToInt16()
		End Get
		Set(ByVal val As short)
			Me.SetValue(New ColumnValue(val), TableUtils.InventoryTypeIDColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetPartCodeFieldValue and its String setter do.
	''' </summary>
	Public Property PartCode() As String
		Get
			Return Me.GetValue(TableUtils.PartCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.PartCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Text in, text out, so leading zeros in a code are kept.
	''' </summary>
	Public Property UPCCode() As String
		Get
			Return Me.GetValue(TableUtils.UPCCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.UPCCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Text in, text out, so leading zeros in a code are kept.
	''' </summary>
	Public Property EANCode() As String
		Get
			Return Me.GetValue(TableUtils.EANCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.EANCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetPrimaryLocationFieldValue and its String setter do.
	''' </summary>
	Public Property PrimaryLocation() As String
		Get
			Return Me.GetValue(TableUtils.PrimaryLocationColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.PrimaryLocationColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetManufacturerCodeFieldValue and its String setter do.
	''' </summary>
	Public Property ManufacturerCode() As String
		Get
			Return Me.GetValue(TableUtils.ManufacturerCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ManufacturerCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetDepartmentCodeFieldValue and its String setter do.
	''' </summary>
	Public Property DepartmentCode() As String
		Get
			Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property EconomicOrderQuantity() As Double
		Get
			Return Me.GetValue(TableUtils.EconomicOrderQuantityColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.EconomicOrderQuantityColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property LeadTime() As Double
		Get
			Return Me.GetValue(TableUtils.LeadTimeColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.LeadTimeColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property WeightPerUnit() As Double
		Get
			Return Me.GetValue(TableUtils.WeightPerUnitColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.WeightPerUnitColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetDimentionsFieldValue and its String setter do.
	''' </summary>
	Public Property Dimentions() As String
		Get
			Return Me.GetValue(TableUtils.DimentionsColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.DimentionsColumn)
		End Set
	End Property

	''' <summary>
	''' Double only, so a Decimal cost such as 19.99 is widened to the nearest Double before it is
	''' stored. Use SetAverageCostFieldValue(Decimal) to keep it exact.
	''' </summary>
	Public Property AverageCost() As Double
		Get
			Return Me.GetValue(TableUtils.AverageCostColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.AverageCostColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. Use SetFIFOCostFieldValue(Decimal) to store an exact Decimal cost.
	''' </summary>
	Public Property FIFOCost() As Double
		Get
			Return Me.GetValue(TableUtils.FIFOCostColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.FIFOCostColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. Use SetLIFOCostFieldValue(Decimal) to store an exact Decimal cost.
	''' </summary>
	Public Property LIFOCost() As Double
		Get
			Return Me.GetValue(TableUtils.LIFOCostColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.LIFOCostColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property SetupTime() As Double
		Get
			Return Me.GetValue(TableUtils.SetupTimeColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.SetupTimeColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property StandardTime() As Double
		Get
			Return Me.GetValue(TableUtils.StandardTimeColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.StandardTimeColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property CycleTime() As Double
		Get
			Return Me.GetValue(TableUtils.CycleTimeColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.CycleTimeColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property SafetyStock() As Double
		Get
			Return Me.GetValue(TableUtils.SafetyStockColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.SafetyStockColumn)
		End Set
	End Property

	''' <summary>
	''' Double only. A Decimal argument is widened before the setter runs.
	''' </summary>
	Public Property ManufacturingCapacity() As Double
		Get
			Return Me.GetValue(TableUtils.ManufacturingCapacityColumn).ToDouble()
		End Get
		Set(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.ManufacturingCapacityColumn)
		End Set
	End Property

	''' <summary>
	''' No allowed-value check is made on set or get.
	''' </summary>
	Public Property Status() As String
		Get
			Return Me.GetValue(TableUtils.StatusColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetABCFieldValue and its String setter do.
	''' </summary>
	Public Property ABC() As String
		Get
			Return Me.GetValue(TableUtils.ABCColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ABCColumn)
		End Set
	End Property

	''' <summary>
	''' Boolean only, so a NULL column cannot be written or told apart through this property; use
	''' the ColumnValue members for that.
	''' </summary>
	Public Property FinishedProduct() As Boolean
		Get
			Return Me.GetValue(TableUtils.FinishedProductColumn).ToBoolean()
		End Get
		Set(ByVal val As Boolean)
			Me.SetValue(New ColumnValue(val), TableUtils.FinishedProductColumn)
		End Set
	End Property

	''' <summary>
	''' Boolean only, so a NULL column cannot be written or told apart through this property; use
	''' the ColumnValue members for that.
	''' </summary>
	Public Property PurchasedMaterial() As Boolean
		Get
			Return Me.GetValue(TableUtils.PurchasedMaterialColumn).ToBoolean()
		End Get
		Set(ByVal val As Boolean)
			Me.SetValue(New ColumnValue(val), TableUtils.PurchasedMaterialColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetNotesFieldValue and its String setter do.
	''' </summary>
	Public Property Notes() As String
		Get
			Return Me.GetValue(TableUtils.NotesColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
		End Set
	End Property

	''' <summary>
	''' Boolean only, so a NULL column cannot be written or told apart through this property; use
	''' the ColumnValue members for that.
	''' </summary>
	Public Property Active() As Boolean
		Get
			Return Me.GetValue(TableUtils.ActiveColumn).ToBoolean()
		End Get
		Set(ByVal val As Boolean)
			Me.SetValue(New ColumnValue(val), TableUtils.ActiveColumn)
		End Set
	End Property

	''' <summary>
	''' Typed as Short. Under Option Strict On, an Integer argument needs CShort, which throws an
	''' OverflowException outside -32,768 to 32,767.
	''' </summary>
	Public Property BOMTypeID() As short
		Get
			Return Me.GetValue(TableUtils.BOMTypeIDColumn).ToInt16()
		End Get
		Set(ByVal val As short)
			Me.SetValue(New ColumnValue(val), TableUtils.BOMTypeIDColumn)
		End Set
	End Property

	''' <summary>
	''' Reads and writes exactly as GetBOMNotesFieldValue and its String setter do.
	''' </summary>
	Public Property BOMNotes() As String
		Get
			Return Me.GetValue(TableUtils.BOMNotesColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.BOMNotesColumn)
		End Set
	End Property

	''' <summary>
	''' Typed as Integer. A Long argument needs CInt under Option Strict On, and CInt throws an
	''' OverflowException above 2,147,483,647.
	''' </summary>
	Public Property GLIncomeAccountID() As Integer
		Get
			Return Me.GetValue(TableUtils.GLIncomeAccountIDColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			Me.SetValue(New ColumnValue(val), TableUtils.GLIncomeAccountIDColumn)
		End Set
	End Property

	''' <summary>
	''' Typed as Integer. A Long argument needs CInt under Option Strict On, and CInt throws an
	''' OverflowException outside the Integer range.
	''' </summary>
	Public Property GLCostOfSoldAccountID() As Integer
		Get
			Return Me.GetValue(TableUtils.GLCostOfSoldAccountIDColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			Me.SetValue(New ColumnValue(val), TableUtils.GLCostOfSoldAccountIDColumn)
		End Set
	End Property

	''' <summary>
	''' Typed as Integer. A Long argument needs CInt under Option Strict On, and CInt throws an
	''' OverflowException outside the Integer range.
	''' </summary>
	Public Property GLInventoryAccountID() As Integer
		Get
			Return Me.GetValue(TableUtils.GLInventoryAccountIDColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			Me.SetValue(New ColumnValue(val), TableUtils.GLInventoryAccountIDColumn)
		End Set
	End Property


	'  The Table class for this record
	Public Shared ReadOnly TableUtils As InventoryTable = InventoryTable.Instance

	
End Class
End Namespace
