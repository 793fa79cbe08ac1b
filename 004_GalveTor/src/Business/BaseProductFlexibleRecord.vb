' Exposes one row of the ProductFlexibleTable table as a record object, with typed accessors for a
' product code column and twenty-six numbered columns, Field1 through Field26. Every accessor
' looks up its column descriptor on the shared TableUtils table object and then hands the work to
' the inherited PrimaryKeyRecord GetValue or SetValue, so this class keeps no per-column state of
' its own. Each column has a ColumnValue getter, a string getter, two setter overloads and a
' string property. String input is always wrapped in a new ColumnValue before it reaches the base
' class. Both constructors are protected and pass the same table object to the base constructor.
#Region "Imports statements"

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="ProductFlexibleRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ProductFlexibleTable"></see> class.
''' </remarks>
''' <seealso cref="ProductFlexibleTable"></seealso>
''' <seealso cref="ProductFlexibleRecord"></seealso>

Public Class BaseProductFlexibleRecord
     Inherits PrimaryKeyRecord

#Region "Shared Convenience Methods"

  ''' <summary>
  ''' Single table object shared by every instance and evaluated once per type. The constructors and
  ''' all accessors depend on it, so the column descriptors passed to GetValue and SetValue always
  ''' come from this one object. Shared initializers run before any instance constructor, so it is
  ''' already assigned when New executes.
  ''' </summary>
  Public Shared ReadOnly TableUtils As ProductFlexibleTable = ProductFlexibleTable.Instance

#End Region

#Region "Constructors"

	
	''' <summary>
	''' Binds a new record to TableUtils without a source record; Protected limits construction to
	''' derived classes.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub
	
	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord and binds it to the same TableUtils
	''' table; the base constructor decides what is taken from the source record.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
		
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

  'GetValue Functions

  
		
	Public Function GetProductCodeValue() As ColumnValue
		' Returns the raw ColumnValue for the product code and leaves formatting to the caller;
		' the FieldValue variant below converts the same value to text.
		Return MyBase.GetValue(TableUtils.ProductCodeColumn)
	End Function

  
	''' <summary>
	''' Text form of the product code, made by calling ToString on the ColumnValue the base class
	''' returns. It relies on GetValue returning an object, because calling ToString on Nothing
	''' would throw a NullReferenceException.
	''' </summary>
	Public Function GetProductCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.ProductCodeColumn).ToString()
	End Function
	
	''' <summary>
	''' Passes a caller-built ColumnValue on unchanged, so a value already held, for example one
	''' read with GetProductCodeValue on another record, can be written without conversion.
	''' </summary>
	Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ProductCodeColumn)
	End Sub
  
	''' <summary>
	''' String overload that wraps the text first. Setting "A100" therefore makes the same base
	''' SetValue call as passing New ColumnValue("A100") to the other overload.
	''' </summary>
	Public Sub SetProductCodeFieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
		
	End Sub
			
  
	''' <summary>
	''' Field1 repeats the product code pattern: this getter returns the stored ColumnValue for
	''' Field1Column without conversion.
	''' </summary>
	Public Function GetField1Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field1Column)
	End Function

  
	''' <summary>
	''' Same value as GetField1Value, converted to String by ToString.
	''' </summary>
	Public Function GetField1FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field1Column).ToString()
	End Function
	
	''' <summary>
	''' Hands the given ColumnValue straight to the base SetValue for Field1Column.
	''' </summary>
	Public Sub SetField1FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field1Column)
	End Sub
  
	''' <summary>
	''' Overload resolution picks this version for String arguments and the other one for
	''' ColumnValue arguments; both end in the same base SetValue call.
	''' </summary>
	Public Sub SetField1FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field1Column)
		
	End Sub
			
  
	''' <summary>
	''' Field2 accessors follow the same four-method layout, and all of them address
	''' TableUtils.Field2Column.
	''' </summary>
	Public Function GetField2Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field2Column)
	End Function

  
	Public Function GetField2FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field2Column).ToString()
	End Function
	
	Public Sub SetField2FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field2Column)
	End Sub
  
	Public Sub SetField2FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field2Column)
		
	End Sub
			
  
	''' <summary>
	''' Field3 group: raw getter, text getter, then the ColumnValue and String setters, each bound
	''' to Field3Column.
	''' </summary>
	Public Function GetField3Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field3Column)
	End Function

  
	Public Function GetField3FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field3Column).ToString()
	End Function
	
	Public Sub SetField3FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field3Column)
	End Sub
  
	Public Sub SetField3FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field3Column)
		
	End Sub
			
  
	''' <summary>
	''' Field4 works like Field1; only the column descriptor taken from TableUtils differs.
	''' </summary>
	Public Function GetField4Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field4Column)
	End Function

  
	Public Function GetField4FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field4Column).ToString()
	End Function
	
	Public Sub SetField4FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field4Column)
	End Sub
  
	Public Sub SetField4FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field4Column)
		
	End Sub
			
  
	''' <summary>
	''' Field5 accessors; the text getter and the Field5 property return the same ToString result.
	''' </summary>
	Public Function GetField5Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field5Column)
	End Function

  
	Public Function GetField5FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field5Column).ToString()
	End Function
	
	Public Sub SetField5FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field5Column)
	End Sub
  
	Public Sub SetField5FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field5Column)
		
	End Sub
			
  
	''' <summary>
	''' Field6 group, addressing Field6Column for both reads and writes.
	''' </summary>
	Public Function GetField6Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field6Column)
	End Function

  
	Public Function GetField6FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field6Column).ToString()
	End Function
	
	Public Sub SetField6FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field6Column)
	End Sub
  
	Public Sub SetField6FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field6Column)
		
	End Sub
			
  
	''' <summary>
	''' Field7 accessors; both setters pass Field7Column to the base SetValue as its second
	''' argument.
	''' </summary>
	Public Function GetField7Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field7Column)
	End Function

  
	Public Function GetField7FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field7Column).ToString()
	End Function
	
	Public Sub SetField7FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field7Column)
	End Sub
  
	Public Sub SetField7FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field7Column)
		
	End Sub
			
  
	''' <summary>
	''' Field8 group, identical in shape to Field1 but reading and writing Field8Column.
	''' </summary>
	Public Function GetField8Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field8Column)
	End Function

  
	Public Function GetField8FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field8Column).ToString()
	End Function
	
	Public Sub SetField8FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field8Column)
	End Sub
  
	Public Sub SetField8FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field8Column)
		
	End Sub
			
  
	''' <summary>
	''' Field9 accessors, each looking up Field9Column on the shared TableUtils object on every
	''' call.
	''' </summary>
	Public Function GetField9Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field9Column)
	End Function

  
	Public Function GetField9FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field9Column).ToString()
	End Function
	
	Public Sub SetField9FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field9Column)
	End Sub
  
	Public Sub SetField9FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field9Column)
		
	End Sub
			
  
	''' <summary>
	''' Field10 group; the String setter builds a fresh ColumnValue on every call.
	''' </summary>
	Public Function GetField10Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field10Column)
	End Function

  
	Public Function GetField10FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field10Column).ToString()
	End Function
	
	Public Sub SetField10FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field10Column)
	End Sub
  
	Public Sub SetField10FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field10Column)
		
	End Sub
			
  
	''' <summary>
	''' Field11 accessors, bound to Field11Column.
	''' </summary>
	Public Function GetField11Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field11Column)
	End Function

  
	Public Function GetField11FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field11Column).ToString()
	End Function
	
	Public Sub SetField11FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field11Column)
	End Sub
  
	Public Sub SetField11FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field11Column)
		
	End Sub
			
  
	''' <summary>
	''' Field12 group, mirroring the earlier numbered columns with Field12Column.
	''' </summary>
	Public Function GetField12Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field12Column)
	End Function

  
	Public Function GetField12FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field12Column).ToString()
	End Function
	
	Public Sub SetField12FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field12Column)
	End Sub
  
	Public Sub SetField12FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field12Column)
		
	End Sub
			
  
	''' <summary>
	''' Field13 accessors; GetField13Value keeps the ColumnValue form for callers that work with
	''' ColumnValue rather than String.
	''' </summary>
	Public Function GetField13Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field13Column)
	End Function

  
	Public Function GetField13FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field13Column).ToString()
	End Function
	
	Public Sub SetField13FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field13Column)
	End Sub
  
	Public Sub SetField13FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field13Column)
		
	End Sub
			
  
	''' <summary>
	''' Field14 group, reading and writing Field14Column.
	''' </summary>
	Public Function GetField14Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field14Column)
	End Function

  
	Public Function GetField14FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field14Column).ToString()
	End Function
	
	Public Sub SetField14FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field14Column)
	End Sub
  
	Public Sub SetField14FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field14Column)
		
	End Sub
			
  
	''' <summary>
	''' Field15 accessors; the String overload and the Field15 property setter make identical base
	''' calls.
	''' </summary>
	Public Function GetField15Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field15Column)
	End Function

  
	Public Function GetField15FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field15Column).ToString()
	End Function
	
	Public Sub SetField15FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field15Column)
	End Sub
  
	Public Sub SetField15FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field15Column)
		
	End Sub
			
  
	''' <summary>
	''' Field16 group addressing Field16Column.
	''' </summary>
	Public Function GetField16Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field16Column)
	End Function

  
	Public Function GetField16FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field16Column).ToString()
	End Function
	
	Public Sub SetField16FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field16Column)
	End Sub
  
	Public Sub SetField16FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field16Column)
		
	End Sub
			
  
	''' <summary>
	''' Field17 accessors, following the shared four-method pattern.
	''' </summary>
	Public Function GetField17Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field17Column)
	End Function

  
	Public Function GetField17FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field17Column).ToString()
	End Function
	
	Public Sub SetField17FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field17Column)
	End Sub
  
	Public Sub SetField17FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field17Column)
		
	End Sub
			
  
	''' <summary>
	''' Field18 group; its text getter calls ToString on the stored value, as every other FieldValue
	''' getter does.
	''' </summary>
	Public Function GetField18Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field18Column)
	End Function

  
	Public Function GetField18FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field18Column).ToString()
	End Function
	
	Public Sub SetField18FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field18Column)
	End Sub
  
	Public Sub SetField18FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field18Column)
		
	End Sub
			
  
	''' <summary>
	''' Field19 accessors bound to Field19Column.
	''' </summary>
	Public Function GetField19Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field19Column)
	End Function

  
	Public Function GetField19FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field19Column).ToString()
	End Function
	
	Public Sub SetField19FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field19Column)
	End Sub
  
	Public Sub SetField19FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field19Column)
		
	End Sub
			
  
	''' <summary>
	''' Field20 group, with the same layout as the columns before it.
	''' </summary>
	Public Function GetField20Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field20Column)
	End Function

  
	Public Function GetField20FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field20Column).ToString()
	End Function
	
	Public Sub SetField20FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field20Column)
	End Sub
  
	Public Sub SetField20FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field20Column)
		
	End Sub
			
  
	''' <summary>
	''' Field21 accessors, each passing Field21Column to the base GetValue or SetValue.
	''' </summary>
	Public Function GetField21Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field21Column)
	End Function

  
	Public Function GetField21FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field21Column).ToString()
	End Function
	
	Public Sub SetField21FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field21Column)
	End Sub
  
	Public Sub SetField21FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field21Column)
		
	End Sub
			
  
	''' <summary>
	''' Field22 group addressing Field22Column.
	''' </summary>
	Public Function GetField22Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field22Column)
	End Function

  
	Public Function GetField22FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field22Column).ToString()
	End Function
	
	Public Sub SetField22FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field22Column)
	End Sub
  
	Public Sub SetField22FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field22Column)
		
	End Sub
			
  
	''' <summary>
	''' Field23 accessors; the ColumnValue setter passes the caller's object on without wrapping it.
	''' </summary>
	Public Function GetField23Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field23Column)
	End Function

  
	Public Function GetField23FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field23Column).ToString()
	End Function
	
	Public Sub SetField23FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field23Column)
	End Sub
  
	Public Sub SetField23FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field23Column)
		
	End Sub
			
  
	''' <summary>
	''' Field24 group, reading and writing Field24Column.
	''' </summary>
	Public Function GetField24Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field24Column)
	End Function

  
	Public Function GetField24FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field24Column).ToString()
	End Function
	
	Public Sub SetField24FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field24Column)
	End Sub
  
	Public Sub SetField24FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field24Column)
		
	End Sub
			
  
	''' <summary>
	''' Field25 accessors bound to Field25Column.
	''' </summary>
	Public Function GetField25Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field25Column)
	End Function

  
	Public Function GetField25FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field25Column).ToString()
	End Function
	
	Public Sub SetField25FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field25Column)
	End Sub
  
	Public Sub SetField25FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field25Column)
		
	End Sub
			
  
	''' <summary>
	''' Field26 group, the last numbered column on this record, following the same pattern as
	''' Field1.
	''' </summary>
	Public Function GetField26Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Field26Column)
	End Function

  
	Public Function GetField26FieldValue() As String
		Return MyBase.GetValue(TableUtils.Field26Column).ToString()
	End Function
	
	Public Sub SetField26FieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.Field26Column)
	End Sub
  
	Public Sub SetField26FieldValue(ByVal val As String)
	
			MyBase.SetValue(New ColumnValue(val), TableUtils.Field26Column)
		
	End Sub
			

#End Region

#Region "Convenience methods to get field names"

 	
    	
	''' <summary>
	''' Property form of GetProductCodeFieldValue and the String overload of
	''' SetProductCodeFieldValue. Reading returns the ToString text and assigning wraps the value,
	''' so record.ProductCode = x and SetProductCodeFieldValue(x) make the same base call.
	''' </summary>
	Public Property ProductCode() As String
		Get
			Return MyBase.GetValue(TableUtils.ProductCodeColumn).ToString()
		End Get
		Set
			' The implicit value parameter holds the assigned string, and it is wrapped exactly as
			' in the String setter overload.
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.ProductCodeColumn)
		End Set
	End Property
    	
	''' <summary>
	''' Field1 as a property: the getter matches GetField1FieldValue and the setter matches the
	''' String overload of SetField1FieldValue.
	''' </summary>
	Public Property Field1() As String
		Get
			Return MyBase.GetValue(TableUtils.Field1Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field1Column)
		End Set
	End Property
    	
	''' <summary>
	''' Property access to Field2Column, returning and accepting text.
	''' </summary>
	Public Property Field2() As String
		Get
			Return MyBase.GetValue(TableUtils.Field2Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field2Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field3 property; assignment wraps the string in a new ColumnValue before the base call.
	''' </summary>
	Public Property Field3() As String
		Get
			Return MyBase.GetValue(TableUtils.Field3Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field3Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field4 property, equivalent to the Field4 text getter and String setter.
	''' </summary>
	Public Property Field4() As String
		Get
			Return MyBase.GetValue(TableUtils.Field4Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field4Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field5 property over Field5Column.
	''' </summary>
	Public Property Field5() As String
		Get
			Return MyBase.GetValue(TableUtils.Field5Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field5Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field6 property; like the other getters, it calls ToString on the base value.
	''' </summary>
	Public Property Field6() As String
		Get
			Return MyBase.GetValue(TableUtils.Field6Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field6Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field7 property over Field7Column.
	''' </summary>
	Public Property Field7() As String
		Get
			Return MyBase.GetValue(TableUtils.Field7Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field7Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field8 property, with the same pairing of a ToString getter and a wrapping setter.
	''' </summary>
	Public Property Field8() As String
		Get
			Return MyBase.GetValue(TableUtils.Field8Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field8Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field9 property over Field9Column.
	''' </summary>
	Public Property Field9() As String
		Get
			Return MyBase.GetValue(TableUtils.Field9Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field9Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field10 property; reading it gives the same text as GetField10FieldValue.
	''' </summary>
	Public Property Field10() As String
		Get
			Return MyBase.GetValue(TableUtils.Field10Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field10Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field11 property over Field11Column.
	''' </summary>
	Public Property Field11() As String
		Get
			Return MyBase.GetValue(TableUtils.Field11Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field11Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field12 property, reading and writing text.
	''' </summary>
	Public Property Field12() As String
		Get
			Return MyBase.GetValue(TableUtils.Field12Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field12Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field13 property over Field13Column.
	''' </summary>
	Public Property Field13() As String
		Get
			Return MyBase.GetValue(TableUtils.Field13Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field13Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field14 property; assigning it makes the same call as SetField14FieldValue with a String.
	''' </summary>
	Public Property Field14() As String
		Get
			Return MyBase.GetValue(TableUtils.Field14Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field14Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field15 property over Field15Column.
	''' </summary>
	Public Property Field15() As String
		Get
			Return MyBase.GetValue(TableUtils.Field15Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field15Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field16 property, taking and returning text.
	''' </summary>
	Public Property Field16() As String
		Get
			Return MyBase.GetValue(TableUtils.Field16Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field16Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field17 property over Field17Column.
	''' </summary>
	Public Property Field17() As String
		Get
			Return MyBase.GetValue(TableUtils.Field17Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field17Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field18 property, mirroring GetField18FieldValue and the String setter.
	''' </summary>
	Public Property Field18() As String
		Get
			Return MyBase.GetValue(TableUtils.Field18Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field18Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field19 property over Field19Column.
	''' </summary>
	Public Property Field19() As String
		Get
			Return MyBase.GetValue(TableUtils.Field19Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field19Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field20 property, taking and returning text.
	''' </summary>
	Public Property Field20() As String
		Get
			Return MyBase.GetValue(TableUtils.Field20Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field20Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field21 property over Field21Column.
	''' </summary>
	Public Property Field21() As String
		Get
			Return MyBase.GetValue(TableUtils.Field21Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field21Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field22 property; the setter wraps value in a new ColumnValue.
	''' </summary>
	Public Property Field22() As String
		Get
			Return MyBase.GetValue(TableUtils.Field22Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field22Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field23 property over Field23Column.
	''' </summary>
	Public Property Field23() As String
		Get
			Return MyBase.GetValue(TableUtils.Field23Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field23Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field24 property, equivalent to the Field24 text accessors.
	''' </summary>
	Public Property Field24() As String
		Get
			Return MyBase.GetValue(TableUtils.Field24Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field24Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field25 property over Field25Column.
	''' </summary>
	Public Property Field25() As String
		Get
			Return MyBase.GetValue(TableUtils.Field25Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field25Column)
		End Set
	End Property
    	
	''' <summary>
	''' Field26 property over Field26Column, the last accessor on this record.
	''' </summary>
	Public Property Field26() As String
		Get
			Return MyBase.GetValue(TableUtils.Field26Column).ToString()
		End Get
		Set
			Dim cv As ColumnValue = new ColumnValue(value)
			MyBase.SetValue(cv, TableUtils.Field26Column)
		End Set
	End Property
    
#End Region

End Class
	
End Namespace
