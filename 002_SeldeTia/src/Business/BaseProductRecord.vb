#Region "Imports statements"

Imports System
Imports System.String
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports SeldeTia.Business
Imports SeldeTia.Data

#End Region

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="ProductRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ProductTable"></see> class.
''' </remarks>
''' <seealso cref="ProductTable"></seealso>
''' <seealso cref="ProductRecord"></seealso>

Public Class BaseProductRecord
        Inherits PrimaryKeyRecord


#Region "Initialize Methods"

  ''' <summary>
  ''' Protected, so only derived classes can construct a record; the shared table object binds it to
  ''' the product columns.
  ''' </summary>
  Protected Sub New()

    MyBase.New(TableUtils)

  End Sub

  ''' <summary>
  ''' This builds from an existing PrimaryKeyRecord with the same shared table object. Whether
  ''' values are copied or shared is left to the base class.
  ''' </summary>
  Protected Sub New(ByVal record As PrimaryKeyRecord)

    MyBase.New(record, TableUtils)

  End Sub


#End Region

#Region "Field Accessors"


    ''' <summary>
    ''' Each field has two readers. The Value form returns the ColumnValue as stored, and the
    ''' FieldValue form converts it with ToString, ToInt32 or ToBoolean. Use the first when the
    ''' unconverted column value is needed.
    ''' </summary>
    Public Function GetProductCodeValue() As ColumnValue
    Return Me.GetValue(TableUtils.ProductCodeColumn)
    End Function
    Public Function GetProductCodeFieldValue() As String
           Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()

    End Function

    Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.ProductCodeColumn)

    End Sub

   
    ''' <summary>
    ''' Strings are wrapped as given, including Nothing and empty strings; no trimming or length
    ''' check happens in this class.
    ''' </summary>
    Public Sub SetProductCodeFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)

    End Sub

  
    
    Public Function GetProductNameValue() As ColumnValue
    Return Me.GetValue(TableUtils.ProductNameColumn)
    End Function
    Public Function GetProductNameFieldValue() As String
           Return Me.GetValue(TableUtils.ProductNameColumn).ToString()

    End Function

    Public Sub SetProductNameFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.ProductNameColumn)

    End Sub

   
    Public Sub SetProductNameFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)

    End Sub

  
    
    Public Function GetCategoryIDValue() As ColumnValue
    Return Me.GetValue(TableUtils.CategoryIDColumn)
    End Function
    Public Function GetCategoryIDFieldValue() As Integer
           Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()

    End Function

    Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.CategoryIDColumn)

    End Sub

   
    ''' <summary>
    ''' Unlike the text columns, which wrap a string directly, this integer column hands the string
    ''' to SetString, leaving its conversion to the base class.
    ''' </summary>
    Public Sub SetCategoryIDFieldValue(ByVal val As string)

    Me.SetString(val, TableUtils.CategoryIDColumn)

    End Sub

   
    ''' <summary>
    ''' The Double, Decimal and Long overloads wrap the number as given. No rounding or range check
    ''' happens here, so 3.7, or a Long above Integer.MaxValue (2147483647), reaches SetValue
    ''' unchanged, while reading back goes through ToInt32. An Integer argument binds to the Long
    ''' overload, the narrowest widening conversion available.
    ''' </summary>
    Public Sub SetCategoryIDFieldValue(ByVal val As Double)

    Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)

    End Sub

    Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)

    Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)

    End Sub  
    
    Public Sub SetCategoryIDFieldValue(ByVal val As Long)

    Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)

    End Sub
  
    
    Public Function GetStockCodeValue() As ColumnValue
    Return Me.GetValue(TableUtils.StockCodeColumn)
    End Function
    Public Function GetStockCodeFieldValue() As String
           Return Me.GetValue(TableUtils.StockCodeColumn).ToString()

    End Function

    Public Sub SetStockCodeFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.StockCodeColumn)

    End Sub

   
    Public Sub SetStockCodeFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)

    End Sub

  
    
    Public Function GetUnitCodeValue() As ColumnValue
    Return Me.GetValue(TableUtils.UnitCodeColumn)
    End Function
    Public Function GetUnitCodeFieldValue() As String
           Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()

    End Function

    Public Sub SetUnitCodeFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.UnitCodeColumn)

    End Sub

   
    Public Sub SetUnitCodeFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)

    End Sub

  
    
    Public Function GetCustomersPartCodeValue() As ColumnValue
    Return Me.GetValue(TableUtils.CustomersPartCodeColumn)
    End Function
    Public Function GetCustomersPartCodeFieldValue() As String
           Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()

    End Function

    Public Sub SetCustomersPartCodeFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.CustomersPartCodeColumn)

    End Sub

   
    Public Sub SetCustomersPartCodeFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)

    End Sub

  
    
    Public Function GetProductTypeValue() As ColumnValue
    Return Me.GetValue(TableUtils.ProductTypeColumn)
    End Function
    Public Function GetProductTypeFieldValue() As String
           Return Me.GetValue(TableUtils.ProductTypeColumn).ToString()

    End Function

    Public Sub SetProductTypeFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.ProductTypeColumn)

    End Sub

   
    Public Sub SetProductTypeFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.ProductTypeColumn)

    End Sub

  
    
    Public Function GetDepartmentNoValue() As ColumnValue
    Return Me.GetValue(TableUtils.DepartmentNoColumn)
    End Function
    Public Function GetDepartmentNoFieldValue() As String
           Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()

    End Function

    Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.DepartmentNoColumn)

    End Sub

   
    Public Sub SetDepartmentNoFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)

    End Sub

  
    
    Public Function GetActiveValue() As ColumnValue
    Return Me.GetValue(TableUtils.ActiveColumn)
    End Function
    Public Function GetActiveFieldValue() As Boolean
           Return Me.GetValue(TableUtils.ActiveColumn).ToBoolean()

    End Function

    Public Sub SetActiveFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.ActiveColumn)

    End Sub

   
    ''' <summary>
    ''' As with CategoryID, a string for the Boolean column goes through SetString instead of being
    ''' wrapped as text.
    ''' </summary>
    Public Sub SetActiveFieldValue(ByVal val As string)

    Me.SetString(val, TableUtils.ActiveColumn)

    End Sub

   
    Public Sub SetActiveFieldValue(ByVal val As Boolean)

    Me.SetValue(New ColumnValue(val), TableUtils.ActiveColumn)

    End Sub

  
    
    Public Function GetExplanationsValue() As ColumnValue
    Return Me.GetValue(TableUtils.ExplanationsColumn)
    End Function
    Public Function GetExplanationsFieldValue() As String
           Return Me.GetValue(TableUtils.ExplanationsColumn).ToString()

    End Function

    Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)

    Me.SetValue(val, TableUtils.ExplanationsColumn)

    End Sub

   
    Public Sub SetExplanationsFieldValue(ByVal val As string)

    Me.SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)

    End Sub

  
#End Region

#Region "Convenience methods to get/set values of fields"

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.ProductCode">ProductCode</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property ProductCode() As String
    Get
        
               ' These properties read and write the same columns as the Get/Set field methods
               ' above, so a change to a column mapping must be made in both places.
               Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.ProductCodeColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.ProductName">ProductName</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property ProductName() As String
    Get
        
               Return Me.GetValue(TableUtils.ProductNameColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.ProductNameColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.CategoryID">CategoryID</see> field,
  ''' as a <c>Integer</c>.
  ''' </summary>
  Public Property CategoryID() As Integer
    Get
        
               Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()

      End Get
    Set(ByVal value As Integer)
      
    ' The property setter wraps the Integer directly, so it does not go through the Long overload
    ' that SetCategoryIDFieldValue would pick for the same argument.
    Me.SetValue(New ColumnValue(value),TableUtils.CategoryIDColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.StockCode">StockCode</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property StockCode() As String
    Get
        
               Return Me.GetValue(TableUtils.StockCodeColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.StockCodeColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.UnitCode">UnitCode</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property UnitCode() As String
    Get
        
               Return Me.GetValue(TableUtils.UnitCodeColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.UnitCodeColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.CustomersPartCode">CustomersPartCode</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property CustomersPartCode() As String
    Get
        
               Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.CustomersPartCodeColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.ProductType">ProductType</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property ProductType() As String
    Get
        
               Return Me.GetValue(TableUtils.ProductTypeColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.ProductTypeColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.DepartmentNo">DepartmentNo</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property DepartmentNo() As String
    Get
        
               Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.DepartmentNoColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.Active">Active</see> field,
  ''' as a <c>Boolean</c>.
  ''' </summary>
  Public Property Active() As Boolean
    Get
        
               ' Active reads through ToBoolean, the same conversion GetActiveFieldValue uses, so
               ' both return the same result for a given stored value.
               Return Me.GetValue(TableUtils.ActiveColumn).ToBoolean()

      End Get
    Set(ByVal value As Boolean)
      
    Me.SetValue(New ColumnValue(value),TableUtils.ActiveColumn)

    End Set
  End Property

  ''' <summary>
  ''' This is a convenience method that provides direct access to the value of the record's 
  ''' <see cref="ProductRecord.Explanations">Explanations</see> field,
  ''' as a <c>String</c>.
  ''' </summary>
  Public Property Explanations() As String
    Get
        
               Return Me.GetValue(TableUtils.ExplanationsColumn).ToString()

      End Get
    Set(ByVal value As String)
      
    Me.SetValue(New ColumnValue(value),TableUtils.ExplanationsColumn)

    End Set
  End Property


#End Region  

#Region "Class Constants"
  
    ''' <summary>
    ''' One ProductTable instance serves every record. Shared initializers run before the first
    ''' constructor, so the TableUtils passed to MyBase.New is already set; it is ReadOnly and never
    ''' reassigned.
    ''' </summary>
    Public Shared ReadOnly TableUtils As ProductTable = ProductTable.Instance
    
#End Region

End Class


End Namespace
