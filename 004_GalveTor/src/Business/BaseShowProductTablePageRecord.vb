Namespace Business
	''' <summary>
	''' Typed accessors for one row of the ShowProductTablePage query, which joins product, revision
	''' and picture data. Each column suffix names its source: _Product, _ProductRevision or
	''' _ProductPicture.
	''' </summary>
	Public Class BaseShowProductTablePageRecord
		Inherits BaseClasses.Data.VirtualRecord
	
	
	#Region "Constructors"
	
		''' <summary>
		''' Both constructors bind to the shared TableUtils. As a Shared ReadOnly field, it is
		''' assigned before any instance constructor runs.
		''' </summary>
		Protected Sub New()
			' Hands the base class only the query object and no existing record, so the Set
			' methods and property setters below write into it column by column.
			MyBase.New(TableUtils)
		End Sub
	
		''' <summary>
		''' Hands an existing VirtualRecord to the base together with the same query object, so the
		''' typed getters below read that record's columns through the query's column definitions.
		''' </summary>
		Protected Sub New(ByVal [record] As BaseClasses.Data.VirtualRecord)
			MyBase.New([record], TableUtils)
		End Sub
	
	#End Region
	
	
		#Region "Fields_AutoGen"
	
		#Region "ProductName_Product"
		''' <summary>
		''' The ...Value getters return the ColumnValue untouched. The ...FieldValue getters and the
		''' properties convert it, so empty-column handling is whatever ColumnValue's conversion
		''' does.
		''' </summary>
		Public Function GetProductName_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			' Returns the base class's ColumnValue with no conversion, so a caller can apply its
			' own conversion or pass the value back unchanged through the ColumnValue overload of
			' the setter.
			Return MyBase.GetValue(TableUtils.ProductName_ProductColumn)
	
		End Function
	
		Public Function GetProductName_ProductFieldValue() As String
	
	
			' Converts with ToString, the same call the ProductName_Product property getter makes,
			' so both give the same string for the same row.
			Return MyBase.GetValue(TableUtils.ProductName_ProductColumn).ToString()
	
		End Function
	
		''' <summary>
		''' The ColumnValue overload stores val as given. It is the way to write back a value read
		''' with GetProductName_ProductValue without a round trip through a string.
		''' </summary>
		Public Sub SetProductName_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.ProductName_ProductColumn)
	
		End Sub
	
	
		Public Sub SetProductName_ProductFieldValue(ByVal val As String)
	
			' The String overload wraps val in a new ColumnValue before storing it, the same two
			' steps the ProductName_Product property setter takes with its colValue local.
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductName_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "CategoryID_Product"
		''' <summary>
		''' Raw value of the integer column. Unlike GetCategoryID_ProductFieldValue it skips
		''' ToInt32, so whatever the base holds comes back as it is.
		''' </summary>
		Public Function GetCategoryID_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.CategoryID_ProductColumn)
	
		End Function
	
		''' <summary>
		''' This uses the same ToInt32 conversion as the CategoryID_Product property getter; keep
		''' the two matching.
		''' </summary>
		Public Function GetCategoryID_ProductFieldValue() As Integer
	
	
			' An Integer result has no room for an empty marker, so a caller that must tell an
			' empty column from a real number should read GetCategoryID_ProductValue instead.
			Return MyBase.GetValue(TableUtils.CategoryID_ProductColumn).ToInt32()
	
		End Function
	
		Public Sub SetCategoryID_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			' Stores the ColumnValue unchanged; this overload makes no integer check.
			MyBase.SetValue(val, TableUtils.CategoryID_ProductColumn)
	
		End Sub
	
	
		''' <summary>
		''' A string for this integer column goes through SetString, which leaves parsing to the
		''' base class. The text columns instead wrap the string directly in a ColumnValue.
		''' </summary>
		Public Sub SetCategoryID_ProductFieldValue(ByVal val As String)
	
			MyBase.SetString(val, TableUtils.CategoryID_ProductColumn)
	
		End Sub
	
	
		''' <summary>
		''' Double, Decimal and Long values are wrapped as given, with no rounding or range check
		''' here. For example, 3.7 or 5000000000 reaches SetValue unchanged, while the getter reads
		''' the column back through ToInt32.
		''' </summary>
		Public Sub SetCategoryID_ProductFieldValue(ByVal val As Double)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CategoryID_ProductColumn)
	
		End Sub
	
	
		Public Sub SetCategoryID_ProductFieldValue(ByVal val As Decimal)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CategoryID_ProductColumn)
	
		End Sub
	
	
		''' <summary>
		''' An Integer argument such as 7 has no exact match among these overloads. Visual Basic
		''' picks this Long overload because Long is the narrowest widening target, ahead of Decimal
		''' and Double, so 7 is stored as a Long ColumnValue.
		''' </summary>
		Public Sub SetCategoryID_ProductFieldValue(ByVal val As Long)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CategoryID_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "StockCode_Product"
		''' <summary>
		''' StockCode, UnitCode, CustomersPartCode, ProductType, DepartmentNo and Explanations
		''' follow the same four-member pattern as ProductName: a raw getter, a ToString getter, a
		''' ColumnValue setter and a String setter that wraps a new ColumnValue.
		''' </summary>
		Public Function GetStockCode_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.StockCode_ProductColumn)
	
		End Function
	
		Public Function GetStockCode_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.StockCode_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetStockCode_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.StockCode_ProductColumn)
	
		End Sub
	
	
		Public Sub SetStockCode_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StockCode_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "UnitCode_Product"
		Public Function GetUnitCode_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.UnitCode_ProductColumn)
	
		End Function
	
		Public Function GetUnitCode_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.UnitCode_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetUnitCode_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.UnitCode_ProductColumn)
	
		End Sub
	
	
		Public Sub SetUnitCode_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.UnitCode_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "CustomersPartCode_Product"
		Public Function GetCustomersPartCode_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.CustomersPartCode_ProductColumn)
	
		End Function
	
		Public Function GetCustomersPartCode_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.CustomersPartCode_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetCustomersPartCode_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.CustomersPartCode_ProductColumn)
	
		End Sub
	
	
		Public Sub SetCustomersPartCode_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CustomersPartCode_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "ProductType_Product"
		Public Function GetProductType_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.ProductType_ProductColumn)
	
		End Function
	
		Public Function GetProductType_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.ProductType_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetProductType_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.ProductType_ProductColumn)
	
		End Sub
	
	
		Public Sub SetProductType_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductType_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "DepartmentNo_Product"
		Public Function GetDepartmentNo_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.DepartmentNo_ProductColumn)
	
		End Function
	
		''' <summary>
		''' Read as text through ToString, so unlike CategoryID this column gets no numeric
		''' conversion on the way out.
		''' </summary>
		Public Function GetDepartmentNo_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.DepartmentNo_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetDepartmentNo_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.DepartmentNo_ProductColumn)
	
		End Sub
	
	
		Public Sub SetDepartmentNo_ProductFieldValue(ByVal val As String)
	
			' Unlike CategoryID and Active, this column's String setter wraps the string directly
			' rather than calling SetString.
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DepartmentNo_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "Active_Product"
		''' <summary>
		''' Raw value. GetActive_ProductFieldValue and the Active_Product property are the two
		''' places that turn it into a Boolean.
		''' </summary>
		Public Function GetActive_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.Active_ProductColumn)
	
		End Function
	
		''' <summary>
		''' A Boolean result cannot show whether the column held a value at all; use
		''' GetActive_ProductValue when that matters.
		''' </summary>
		Public Function GetActive_ProductFieldValue() As Boolean
	
	
			' This uses the same ToBoolean conversion as the Active_Product property getter; keep
			' the two matching.
			Return MyBase.GetValue(TableUtils.Active_ProductColumn).ToBoolean()
	
		End Function
	
		Public Sub SetActive_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			' Stores the ColumnValue without turning it into a Boolean, so it reaches the column
			' as given.
			MyBase.SetValue(val, TableUtils.Active_ProductColumn)
	
		End Sub
	
	
		''' <summary>
		''' As with CategoryID, a string for this Boolean column goes through SetString rather than
		''' into a direct ColumnValue.
		''' </summary>
		Public Sub SetActive_ProductFieldValue(ByVal val As String)
	
			MyBase.SetString(val, TableUtils.Active_ProductColumn)
	
		End Sub
	
	
		''' <summary>
		''' Wraps True or False directly and skips the parsing that the String overload leaves to
		''' SetString. A call with the literal True resolves here, while a call with the text "True"
		''' goes to the String overload.
		''' </summary>
		Public Sub SetActive_ProductFieldValue(ByVal val As Boolean)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Active_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "Explanations_Product"
		Public Function GetExplanations_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.Explanations_ProductColumn)
	
		End Function
	
		Public Function GetExplanations_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.Explanations_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetExplanations_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.Explanations_ProductColumn)
	
		End Sub
	
	
		Public Sub SetExplanations_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Explanations_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "ProductCode_Product"
		''' <summary>
		''' ProductCode appears three times in this row, once per joined source. Each accessor reads
		''' and writes only its own column, so setting the Product copy leaves the ProductRevision
		''' and ProductPicture copies as they were.
		''' </summary>
		Public Function GetProductCode_ProductValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.ProductCode_ProductColumn)
	
		End Function
	
		Public Function GetProductCode_ProductFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.ProductCode_ProductColumn).ToString()
	
		End Function
	
		Public Sub SetProductCode_ProductFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.ProductCode_ProductColumn)
	
		End Sub
	
	
		Public Sub SetProductCode_ProductFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductCode_ProductColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "ProductCode_ProductRevision"
		''' <summary>
		''' Reads the revision source's copy of ProductCode through its own column reference from
		''' TableUtils, independent of what GetProductCode_ProductValue returns.
		''' </summary>
		Public Function GetProductCode_ProductRevisionValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.ProductCode_ProductRevisionColumn)
	
		End Function
	
		Public Function GetProductCode_ProductRevisionFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.ProductCode_ProductRevisionColumn).ToString()
	
		End Function
	
		Public Sub SetProductCode_ProductRevisionFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.ProductCode_ProductRevisionColumn)
	
		End Sub
	
	
		Public Sub SetProductCode_ProductRevisionFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductCode_ProductRevisionColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "RevisionNo_ProductRevision"
		''' <summary>
		''' Raw revision number. Use this instead of the String getter when the caller needs the
		''' value before ToString turns it into text.
		''' </summary>
		Public Function GetRevisionNo_ProductRevisionValue() As BaseClasses.Data.ColumnValue
	
	
			Return MyBase.GetValue(TableUtils.RevisionNo_ProductRevisionColumn)
	
		End Function
	
		''' <summary>
		''' RevisionNo is typed as String, so any comparison of revisions is a text comparison: "10"
		''' sorts before "9".
		''' </summary>
		Public Function GetRevisionNo_ProductRevisionFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.RevisionNo_ProductRevisionColumn).ToString()
	
		End Function
	
		Public Sub SetRevisionNo_ProductRevisionFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.RevisionNo_ProductRevisionColumn)
	
		End Sub
	
	
		Public Sub SetRevisionNo_ProductRevisionFieldValue(ByVal val As String)
	
			' No parsing, trimming or padding is applied before SetValue; the string goes into the
			' ColumnValue as passed.
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.RevisionNo_ProductRevisionColumn)
	
		End Sub
	
	
		#End Region
	
	
		#Region "ProductCode_ProductPicture"
		Public Function GetProductCode_ProductPictureValue() As BaseClasses.Data.ColumnValue
	
	
			' The picture source's copy of ProductCode. Nothing in this class copies a value
			' between the three ProductCode columns.
			Return MyBase.GetValue(TableUtils.ProductCode_ProductPictureColumn)
	
		End Function
	
		Public Function GetProductCode_ProductPictureFieldValue() As String
	
	
			Return MyBase.GetValue(TableUtils.ProductCode_ProductPictureColumn).ToString()
	
		End Function
	
		Public Sub SetProductCode_ProductPictureFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
	
			MyBase.SetValue(val, TableUtils.ProductCode_ProductPictureColumn)
	
		End Sub
	
	
		Public Sub SetProductCode_ProductPictureFieldValue(ByVal val As String)
	
			MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductCode_ProductPictureColumn)
	
		End Sub
	
	
		#End Region
	
		#End Region
	
		#Region "Convenience methods to get/set values of fields"
	
		''' <summary>
		''' The properties below repeat the conversions of the Get/Set...FieldValue methods. A
		''' change to a conversion belongs in both places.
		''' </summary>
		Public Property ProductName_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.ProductName_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				' A new ColumnValue is built on every assignment; the setter never receives or
				' reuses one from the caller.
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.ProductName_ProductColumn)
			End Set
		End Property
	
		''' <summary>
		''' Unlike SetCategoryID_ProductFieldValue, this setter takes only Integer, so no Double,
		''' Decimal or Long value reaches the column through it.
		''' </summary>
		Public Property CategoryID_Product() As Integer
			Get
				' Reads through ToInt32, the same conversion as GetCategoryID_ProductFieldValue,
				' so this getter and that method agree for every stored value.
				Return MyBase.GetValue(TableUtils.CategoryID_ProductColumn).ToInt32()
			End Get
			Set(ByVal Value As Integer)
				' Value is an Integer, so the ColumnValue built here holds an Integer rather than
				' the Long, Double or Decimal that the FieldValue overloads can store.
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.CategoryID_ProductColumn)
			End Set
		End Property
	
		Public Property StockCode_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.StockCode_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				' Same wrap-then-store pair as SetStockCode_ProductFieldValue(String); this
				' property and that method set the column identically.
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.StockCode_ProductColumn)
			End Set
		End Property
	
		Public Property UnitCode_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.UnitCode_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.UnitCode_ProductColumn)
			End Set
		End Property
	
		Public Property CustomersPartCode_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.CustomersPartCode_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.CustomersPartCode_ProductColumn)
			End Set
		End Property
	
		Public Property ProductType_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.ProductType_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.ProductType_ProductColumn)
			End Set
		End Property
	
		Public Property DepartmentNo_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.DepartmentNo_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.DepartmentNo_ProductColumn)
			End Set
		End Property
	
		''' <summary>
		''' The Boolean property has no string path. Text input must go through
		''' SetActive_ProductFieldValue(String), which hands it to SetString.
		''' </summary>
		Public Property Active_Product() As Boolean
			Get
				Return MyBase.GetValue(TableUtils.Active_ProductColumn).ToBoolean()
			End Get
			Set(ByVal Value As Boolean)
				' Value is always True or False here, so this setter can only store a Boolean
				' ColumnValue, unlike the ColumnValue and String overloads of
				' SetActive_ProductFieldValue.
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.Active_ProductColumn)
			End Set
		End Property
	
		Public Property Explanations_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.Explanations_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.Explanations_ProductColumn)
			End Set
		End Property
	
		Public Property ProductCode_Product() As String
			Get
				Return MyBase.GetValue(TableUtils.ProductCode_ProductColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.ProductCode_ProductColumn)
			End Set
		End Property
	
		''' <summary>
		''' A caller that wants one product code in all three sources must set this property,
		''' ProductCode_Product and ProductCode_ProductPicture separately.
		''' </summary>
		Public Property ProductCode_ProductRevision() As String
			Get
				Return MyBase.GetValue(TableUtils.ProductCode_ProductRevisionColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.ProductCode_ProductRevisionColumn)
			End Set
		End Property
	
		''' <summary>
		''' Returned as text via ToString, the same as GetRevisionNo_ProductRevisionFieldValue, so
		''' the property and the method give the same string for a row.
		''' </summary>
		Public Property RevisionNo_ProductRevision() As String
			Get
				Return MyBase.GetValue(TableUtils.RevisionNo_ProductRevisionColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.RevisionNo_ProductRevisionColumn)
			End Set
		End Property
	
		''' <summary>
		''' Same read and write steps as the other two ProductCode properties, but bound to the
		''' picture column object, so an assignment here changes that column alone.
		''' </summary>
		Public Property ProductCode_ProductPicture() As String
			Get
				Return MyBase.GetValue(TableUtils.ProductCode_ProductPictureColumn).ToString()
			End Get
			Set(ByVal Value As String)
				Dim colValue As New BaseClasses.Data.ColumnValue(Value)
				MyBase.SetValue(colValue, TableUtils.ProductCode_ProductPictureColumn)
			End Set
		End Property
	
		#End Region
	
	
		#Region "Shared Declarations"
	
	
		''' <summary>
		''' This single query object is shared by every instance and both constructors, and every
		''' column reference in this class resolves through it.
		''' </summary>
		Public Shared ReadOnly TableUtils As ShowProductTablePageQuery = ShowProductTablePageQuery.Instance
	
	
		#End Region
	
	End Class
End Namespace
