#Region "Imports statements"

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Business
    ''' <summary>
    ''' The generated superclass for the <see cref="SupplierRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use the methods of the <see cref="SupplierTable"></see> class.
    ''' </remarks>
    ''' <seealso cref="SupplierTable"></seealso>
    ''' <seealso cref="SupplierRecord"></seealso>

    Public Class BaseSupplierRecord
        Inherits PrimaryKeyRecord

        ''' <summary>
        ''' Because this is Shared ReadOnly, it is read once from SupplierTable.Instance when the
        ''' class is first used and never reassigned. Every record and every accessor below resolves
        ''' its columns through this one reference. Later changes to what Instance returns are not
        ''' seen here.
        ''' </summary>
        Public Shared ReadOnly TableUtils As SupplierTable = SupplierTable.Instance

#Region "Constructors"
        ''' <summary>
        ''' Constructs a new instance of the <see cref="BaseSupplierRecord"></see> class.
        ''' </summary>
        ''' <remarks>
        ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
        ''' use the methods of the <see cref="SupplierTable"></see> class.
        ''' </remarks>
        ''' <seealso cref="SupplierTable"></seealso>

        Protected Sub New()
            ' Binds the new record to the Suppliers table through TableUtils. Shared fields are
            ' initialised before the first instance is built, so TableUtils is already set when it
            ' is passed here.
            MyBase.New(TableUtils)
        End Sub

        ''' <summary>
        ''' Constructs a new instance of the <see cref="BaseSupplierRecord"></see> class.
        ''' </summary>
        ''' <param name="record">The <see cref="BaseSupplierRecord"></see> to be used as the foundation for the new instance of the <see cref="SupplierRecord"/>.</param>
        ''' <remarks>
        ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
        ''' use the methods of the <see cref="SupplierTable"></see> class.
        ''' </remarks>
        ''' <seealso cref="SupplierTable"></seealso>

        Protected Sub New(ByVal record As PrimaryKeyRecord)
            ' Both the given record and this class's table go to the base constructor, and what is
            ' taken over from the record is decided there. Passing TableUtils means every column
            ' accessor below resolves against the Suppliers table.
            MyBase.New(record, TableUtils)
        End Sub
#End Region

#Region "Convenience methods to get/set values of fields"

#Region "SupplierCode"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierCode, 
        ''' which is of type string and maps to column "Suppliers"."SupplierCode".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetSupplierCodeValue() As ColumnValue
            ' This returns the stored ColumnValue without conversion. The typed FieldValue getter
            ' and the SupplierCode property both convert this same value.
            Return Me.GetValue(TableUtils.SupplierCodeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierCode, 
        ''' which is of type string and maps to column "Suppliers"."SupplierCode".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetSupplierCodeFieldValue() As String
            ' The text comes from ToString() of the stored ColumnValue. Whether an empty column
            ' gives Nothing or "" is decided by ColumnValue, so test for both.
            Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierCode, 
        ''' which is of type string and maps to column "Suppliers"."SupplierCode".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetSupplierCodeFieldValue(ByVal val As ColumnValue)
            ' The ColumnValue is passed through as is, with no Nothing or type check here. This
            ' overload lets a value read with GetSupplierCodeValue be written to another record
            ' without a round trip through String.
            Me.SetValue(val, TableUtils.SupplierCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierCode, 
        ''' which is of type string and maps to column "Suppliers"."SupplierCode".  
        ''' </summary>
        Public Sub SetSupplierCodeFieldValue(ByVal val As String)
            ' The text is wrapped as given, with no trimming or length check here. A code with
            ' trailing spaces reaches SetValue with them, so "A1 " and "A1" are passed on as
            ' different values.
            Me.SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
        End Sub

#End Region


#Region "SupplierTitle"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierTitle, 
        ''' which is of type string and maps to column "Suppliers"."SupplierTitle".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetSupplierTitleValue() As ColumnValue
            Return Me.GetValue(TableUtils.SupplierTitleColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierTitle, 
        ''' which is of type string and maps to column "Suppliers"."SupplierTitle".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetSupplierTitleFieldValue() As String
            Return Me.GetValue(TableUtils.SupplierTitleColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierTitle, 
        ''' which is of type string and maps to column "Suppliers"."SupplierTitle".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetSupplierTitleFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.SupplierTitleColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierTitle, 
        ''' which is of type string and maps to column "Suppliers"."SupplierTitle".  
        ''' </summary>
        Public Sub SetSupplierTitleFieldValue(ByVal val As String)
            ' The title goes into the ColumnValue unchanged. Length limits, if any, are not
            ' enforced in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.SupplierTitleColumn)
        End Sub

#End Region


#Region "CategoryID"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetCategoryIDValue() As ColumnValue
            ' Because the ColumnValue is returned before ToInt32 is applied, this is the accessor
            ' to use when an empty CategoryID must be told apart from a number.
            Return Me.GetValue(TableUtils.CategoryIDColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetCategoryIDFieldValue() As Int32
            ' The Int32 return type cannot carry Nothing. An empty CategoryID comes back as
            ' whatever number ToInt32 yields, which looks the same here as a stored ID with that
            ' number.
            Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
            ' The ColumnValue is stored without conversion. A value of another type is not turned
            ' into Int32 in this method.
            Me.SetValue(val, TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToInt32(String value) function to convert the string to Int32.
        ''' Use overloaded SetCategoryIDFieldValue(ByVal val As Int32) to assure type safety.
        ''' </remarks>
        Public Sub SetCategoryIDFieldValue(ByVal val As String)
            ' This Int32 column takes text through SetString instead of wrapping it in a
            ' ColumnValue, as the string columns do. This method does no parsing of its own. How
            ' empty text or text such as "12a" is handled is decided entirely by SetString.
            Me.SetString(val, TableUtils.CategoryIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Double)
            ' The Double is wrapped as it is. A value such as 12.5 is neither rounded nor rejected
            ' before SetValue, although the column holds Int32 values. A Single argument also
            ' binds here, since Single widens to Double.
            Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
            ' The ColumnValue is built from the Decimal itself, and this method does not convert
            ' it to Int32. A fractional Decimal such as 7.25 reaches SetValue unchanged.
            Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CategoryID, 
        ''' which is of type Int32 and maps to column "Suppliers"."CategoryID".  
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Long)
            ' With the overloads here taking String, Double, Decimal and Long, an Int32, Short or
            ' Byte argument binds to this Long overload, because Long is the narrowest widening
            ' target among them. No range check is done here, so a Long above 2147483647 reaches
            ' SetValue as it is, although the column holds Int32 values.
            Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub

#End Region


#Region "PurchaseRepresantative"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, PurchaseRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."PurchaseRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetPurchaseRepresantativeValue() As ColumnValue
            Return Me.GetValue(TableUtils.PurchaseRepresantativeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, PurchaseRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."PurchaseRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetPurchaseRepresantativeFieldValue() As String
            Return Me.GetValue(TableUtils.PurchaseRepresantativeColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, PurchaseRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."PurchaseRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetPurchaseRepresantativeFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.PurchaseRepresantativeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, PurchaseRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."PurchaseRepresantative".  
        ''' </summary>
        Public Sub SetPurchaseRepresantativeFieldValue(ByVal val As String)
            ' The name is stored as given. This method does no trimming or case change.
            Me.SetValue(New ColumnValue(val), TableUtils.PurchaseRepresantativeColumn)
        End Sub

#End Region


#Region "SupportRepresantative"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupportRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."SupportRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetSupportRepresantativeValue() As ColumnValue
            Return Me.GetValue(TableUtils.SupportRepresantativeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupportRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."SupportRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetSupportRepresantativeFieldValue() As String
            Return Me.GetValue(TableUtils.SupportRepresantativeColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, SupportRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."SupportRepresantative".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetSupportRepresantativeFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.SupportRepresantativeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, SupportRepresantative, 
        ''' which is of type string and maps to column "Suppliers"."SupportRepresantative".  
        ''' </summary>
        Public Sub SetSupportRepresantativeFieldValue(ByVal val As String)
            ' The text reaches SetValue exactly as passed, including surrounding spaces.
            Me.SetValue(New ColumnValue(val), TableUtils.SupportRepresantativeColumn)
        End Sub

#End Region


#Region "SupplierType"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierType, 
        ''' which is of type string and maps to column "Suppliers"."SupplierType".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetSupplierTypeValue() As ColumnValue
            Return Me.GetValue(TableUtils.SupplierTypeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, SupplierType, 
        ''' which is of type string and maps to column "Suppliers"."SupplierType".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetSupplierTypeFieldValue() As String
            Return Me.GetValue(TableUtils.SupplierTypeColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierType, 
        ''' which is of type string and maps to column "Suppliers"."SupplierType".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetSupplierTypeFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.SupplierTypeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, SupplierType, 
        ''' which is of type string and maps to column "Suppliers"."SupplierType".  
        ''' </summary>
        Public Sub SetSupplierTypeFieldValue(ByVal val As String)
            ' The type text is wrapped as given. Nothing here restricts it to a fixed set of
            ' values.
            Me.SetValue(New ColumnValue(val), TableUtils.SupplierTypeColumn)
        End Sub

#End Region


#Region "Explanations"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Explanations, 
        ''' which is of type string and maps to column "Suppliers"."Explanations".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetExplanationsValue() As ColumnValue
            Return Me.GetValue(TableUtils.ExplanationsColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Explanations, 
        ''' which is of type string and maps to column "Suppliers"."Explanations".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetExplanationsFieldValue() As String
            Return Me.GetValue(TableUtils.ExplanationsColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, Explanations, 
        ''' which is of type string and maps to column "Suppliers"."Explanations".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.ExplanationsColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, Explanations, 
        ''' which is of type string and maps to column "Suppliers"."Explanations".  
        ''' </summary>
        Public Sub SetExplanationsFieldValue(ByVal val As String)
            ' The notes are passed on unchanged. No length check is made here, however long the
            ' text is.
            Me.SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
        End Sub

#End Region


#Region "CustomerSince"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CustomerSince, 
        ''' which is of type DateTime and maps to column "Suppliers"."CustomerSince".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetCustomerSinceValue() As ColumnValue
            Return Me.GetValue(TableUtils.CustomerSinceColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CustomerSince, 
        ''' which is of type DateTime and maps to column "Suppliers"."CustomerSince".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetCustomerSinceFieldValue() As DateTime
            ' DateTime is a value type, so this method can never return Nothing. Whatever
            ' ToDateTime yields for an empty column comes back looking like a real date. Use
            ' GetCustomerSinceValue to see the stored value before conversion.
            Return Me.GetValue(TableUtils.CustomerSinceColumn).ToDateTime()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, CustomerSince, 
        ''' which is of type DateTime and maps to column "Suppliers"."CustomerSince".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetCustomerSinceFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.CustomerSinceColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CustomerSince, 
        ''' which is of type DateTime and maps to column "Suppliers"."CustomerSince".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the System.DateTime.Parse(String value) function to convert the string to DateTime.
        ''' Use overloaded SetCustomerSinceFieldValue(ByVal val As DateTime) to assure type safety.
        ''' </remarks>
        Public Sub SetCustomerSinceFieldValue(ByVal val As String)
            ' Date text goes to SetString unchanged. This method does no parsing, so an ambiguous
            ' string such as "03/04" is read however SetString reads it.
            Me.SetString(val, TableUtils.CustomerSinceColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CustomerSince, 
        ''' which is of type DateTime and maps to column "Suppliers"."CustomerSince".  
        ''' </summary>
        Public Sub SetCustomerSinceFieldValue(ByVal val As DateTime)
            ' The DateTime is wrapped as given. Nothing here strips the time of day, so a value
            ' carrying a time keeps it up to SetValue.
            Me.SetValue(New ColumnValue(val), TableUtils.CustomerSinceColumn)
        End Sub

#End Region


#Region "Currency"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Currency, 
        ''' which is of type string and maps to column "Suppliers"."Currency".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetCurrencyValue() As ColumnValue
            Return Me.GetValue(TableUtils.CurrencyColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Currency, 
        ''' which is of type string and maps to column "Suppliers"."Currency".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetCurrencyFieldValue() As String
            Return Me.GetValue(TableUtils.CurrencyColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, Currency, 
        ''' which is of type string and maps to column "Suppliers"."Currency".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetCurrencyFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.CurrencyColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, Currency, 
        ''' which is of type string and maps to column "Suppliers"."Currency".  
        ''' </summary>
        Public Sub SetCurrencyFieldValue(ByVal val As String)
            ' The currency text is wrapped as is. Case is not normalised here, so "aud" and "AUD"
            ' are passed on as different values.
            Me.SetValue(New ColumnValue(val), TableUtils.CurrencyColumn)
        End Sub

#End Region


#Region "Picture"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Picture, 
        ''' which is of type Binary and maps to column "Suppliers"."Picture".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetPictureValue() As ColumnValue
            Return Me.GetValue(TableUtils.PictureColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, Picture, 
        ''' which is of type Binary and maps to column "Suppliers"."Picture".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetPictureFieldValue() As Byte()
            ' The bytes come from ToBinary() of the stored value. Callers should check for Nothing
            ' and for a zero-length array before treating the result as an image.
            Return Me.GetValue(TableUtils.PictureColumn).ToBinary()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, Picture, 
        ''' which is of type Binary and maps to column "Suppliers"."Picture".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetPictureFieldValue(ByVal val As ColumnValue)
            ' The binary value is passed on as is. No size limit is applied here.
            Me.SetValue(val, TableUtils.PictureColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, Picture, 
        ''' which is of type Binary and maps to column "Suppliers"."Picture".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on Convert.FromBase64String(String s) method to convert this string 
        ''' to Binary.
        ''' Use overloaded SetPictureFieldValue(ByVal val As Byte()) to asssure type safety.
        ''' </remarks>
        Public Sub SetPictureFieldValue(ByVal val As String)
            ' The string is not turned into bytes by this method. It is handed to SetString, which
            ' alone decides how the text becomes the binary column value.
            Me.SetString(val, TableUtils.PictureColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, Picture, 
        ''' which is of type Binary and maps to column "Suppliers"."Picture".  
        ''' </summary>
        Public Sub SetPictureFieldValue(ByVal val As Byte())
            ' The array reference is passed to ColumnValue, and whether it is copied is decided
            ' there. Avoid changing the array after this call until the record has been saved.
            Me.SetValue(New ColumnValue(val), TableUtils.PictureColumn)
        End Sub

#End Region


#Region "ABN"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, ABN, 
        ''' which is of type string and maps to column "Suppliers"."ABN".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetABNValue() As ColumnValue
            Return Me.GetValue(TableUtils.ABNColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, ABN, 
        ''' which is of type string and maps to column "Suppliers"."ABN".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetABNFieldValue() As String
            Return Me.GetValue(TableUtils.ABNColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, ABN, 
        ''' which is of type string and maps to column "Suppliers"."ABN".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetABNFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.ABNColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, ABN, 
        ''' which is of type string and maps to column "Suppliers"."ABN".  
        ''' </summary>
        Public Sub SetABNFieldValue(ByVal val As String)
            ' The ABN is wrapped exactly as typed. Spaces inside it are neither removed nor
            ' checked here.
            Me.SetValue(New ColumnValue(val), TableUtils.ABNColumn)
        End Sub

#End Region


#Region "ABNBranch"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, ABNBranch, 
        ''' which is of type string and maps to column "Suppliers"."ABNBranch".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetABNBranchValue() As ColumnValue
            Return Me.GetValue(TableUtils.ABNBranchColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, ABNBranch, 
        ''' which is of type string and maps to column "Suppliers"."ABNBranch".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetABNBranchFieldValue() As String
            Return Me.GetValue(TableUtils.ABNBranchColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, ABNBranch, 
        ''' which is of type string and maps to column "Suppliers"."ABNBranch".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetABNBranchFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.ABNBranchColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, ABNBranch, 
        ''' which is of type string and maps to column "Suppliers"."ABNBranch".  
        ''' </summary>
        Public Sub SetABNBranchFieldValue(ByVal val As String)
            ' The branch text goes to SetValue unchanged, with no format check in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.ABNBranchColumn)
        End Sub

#End Region


#Region "GLExpenseAccountID"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetGLExpenseAccountIDValue() As ColumnValue
            Return Me.GetValue(TableUtils.GLExpenseAccountIDColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetGLExpenseAccountIDFieldValue() As Int32
            ' A missing account ID comes back as the number ToInt32 produces, which cannot be told
            ' apart here from a real ID. Use GetGLExpenseAccountIDValue to inspect the stored
            ' value.
            Return Me.GetValue(TableUtils.GLExpenseAccountIDColumn).ToInt32()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetGLExpenseAccountIDFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.GLExpenseAccountIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToInt32(String value) function to convert the string to Int32.
        ''' Use overloaded SetGLExpenseAccountIDFieldValue(ByVal val As Int32) to assure type safety.
        ''' </remarks>
        Public Sub SetGLExpenseAccountIDFieldValue(ByVal val As String)
            ' The text goes to SetString untouched. Nothing here trims it, parses it or rejects
            ' it, so the outcome for an empty or non-numeric account ID depends on SetString.
            Me.SetString(val, TableUtils.GLExpenseAccountIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        Public Sub SetGLExpenseAccountIDFieldValue(ByVal val As Double)
            ' The Double is not rounded or range-checked before SetValue, so an account ID like
            ' 4010.6 reaches the Int32 column as 4010.6. A Single argument also resolves to this
            ' overload.
            Me.SetValue(New ColumnValue(val), TableUtils.GLExpenseAccountIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        Public Sub SetGLExpenseAccountIDFieldValue(ByVal val As Decimal)
            ' The ColumnValue is built from the Decimal as passed. No conversion to Int32 is made
            ' in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.GLExpenseAccountIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, GLExpenseAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."GLExpenseAccountID".  
        ''' </summary>
        Public Sub SetGLExpenseAccountIDFieldValue(ByVal val As Long)
            ' An Int32 argument binds to this Long overload, because Long is more specific than
            ' Double and Decimal. There is no range check here, so a Long past the Int32 limit of
            ' 2147483647 is passed on unchanged.
            Me.SetValue(New ColumnValue(val), TableUtils.GLExpenseAccountIDColumn)
        End Sub

#End Region


#Region "TermsID"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetTermsIDValue() As ColumnValue
            Return Me.GetValue(TableUtils.TermsIDColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetTermsIDFieldValue() As Int32
            ' Because Int32 is a value type, an empty TermsID yields a number rather than Nothing.
            ' Check GetTermsIDValue when absence matters.
            Return Me.GetValue(TableUtils.TermsIDColumn).ToInt32()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetTermsIDFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.TermsIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToInt32(String value) function to convert the string to Int32.
        ''' Use overloaded SetTermsIDFieldValue(ByVal val As Int32) to assure type safety.
        ''' </remarks>
        Public Sub SetTermsIDFieldValue(ByVal val As String)
            ' The text is handed to SetString without parsing. Whether "" or a non-numeric terms
            ' ID is accepted is settled there, not here.
            Me.SetString(val, TableUtils.TermsIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        Public Sub SetTermsIDFieldValue(ByVal val As Double)
            ' A Double such as 30.5 is not rounded or rejected here before it goes to the Int32
            ' column.
            Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        Public Sub SetTermsIDFieldValue(ByVal val As Decimal)
            ' The Decimal is wrapped directly, with no conversion to Int32 in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, TermsID, 
        ''' which is of type Int32 and maps to column "Suppliers"."TermsID".  
        ''' </summary>
        Public Sub SetTermsIDFieldValue(ByVal val As Long)
            ' An Int32 or Short argument binds to this Long overload, since Long is the narrowest
            ' type among Double, Decimal and Long that it widens to. Values outside the Int32
            ' range are not checked here.
            Me.SetValue(New ColumnValue(val), TableUtils.TermsIDColumn)
        End Sub

#End Region


#Region "BankAccountID"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetBankAccountIDValue() As ColumnValue
            Return Me.GetValue(TableUtils.BankAccountIDColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetBankAccountIDFieldValue() As Int32
            ' An empty column cannot be reported as Nothing through this Int32 return.
            ' GetBankAccountIDValue keeps the unconverted value.
            Return Me.GetValue(TableUtils.BankAccountIDColumn).ToInt32()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetBankAccountIDFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.BankAccountIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToInt32(String value) function to convert the string to Int32.
        ''' Use overloaded SetBankAccountIDFieldValue(ByVal val As Int32) to assure type safety.
        ''' </remarks>
        Public Sub SetBankAccountIDFieldValue(ByVal val As String)
            ' The text goes to SetString as it is. This method does no parsing, so the handling of
            ' empty or malformed input is left to SetString.
            Me.SetString(val, TableUtils.BankAccountIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        Public Sub SetBankAccountIDFieldValue(ByVal val As Double)
            ' No rounding or range check is done on the Double before SetValue, although the
            ' column holds Int32 values.
            Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        Public Sub SetBankAccountIDFieldValue(ByVal val As Decimal)
            ' The Decimal is passed to ColumnValue unchanged. No conversion to Int32 happens in
            ' this method.
            Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, BankAccountID, 
        ''' which is of type Int32 and maps to column "Suppliers"."BankAccountID".  
        ''' </summary>
        Public Sub SetBankAccountIDFieldValue(ByVal val As Long)
            ' An Int32 argument binds to this Long overload, because Long is more specific than
            ' Decimal and Double. A Long beyond 2147483647 is not rejected here.
            Me.SetValue(New ColumnValue(val), TableUtils.BankAccountIDColumn)
        End Sub

#End Region


#Region "TaxCode"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TaxCode, 
        ''' which is of type string and maps to column "Suppliers"."TaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetTaxCodeValue() As ColumnValue
            Return Me.GetValue(TableUtils.TaxCodeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TaxCode, 
        ''' which is of type string and maps to column "Suppliers"."TaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetTaxCodeFieldValue() As String
            Return Me.GetValue(TableUtils.TaxCodeColumn).ToString()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, TaxCode, 
        ''' which is of type string and maps to column "Suppliers"."TaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetTaxCodeFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.TaxCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, TaxCode, 
        ''' which is of type string and maps to column "Suppliers"."TaxCode".  
        ''' </summary>
        Public Sub SetTaxCodeFieldValue(ByVal val As String)
            ' The tax code is stored as given. This method does not check it against any list of
            ' codes.
            Me.SetValue(New ColumnValue(val), TableUtils.TaxCodeColumn)
        End Sub

#End Region


#Region "UseCustomerTaxCode"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, UseCustomerTaxCode, 
        ''' which is of type Boolean and maps to column "Suppliers"."UseCustomerTaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetUseCustomerTaxCodeValue() As ColumnValue
            Return Me.GetValue(TableUtils.UseCustomerTaxCodeColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, UseCustomerTaxCode, 
        ''' which is of type Boolean and maps to column "Suppliers"."UseCustomerTaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetUseCustomerTaxCodeFieldValue() As Boolean
            ' The return type is a plain Boolean, so an empty column cannot be told apart here
            ' from a stored True or False. GetUseCustomerTaxCodeValue gives the unconverted value.
            Return Me.GetValue(TableUtils.UseCustomerTaxCodeColumn).ToBoolean()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, UseCustomerTaxCode, 
        ''' which is of type Boolean and maps to column "Suppliers"."UseCustomerTaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.UseCustomerTaxCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, UseCustomerTaxCode, 
        ''' which is of type Boolean and maps to column "Suppliers"."UseCustomerTaxCode".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToBoolean(String value) function to convert the string to Boolean.
        ''' Use overloaded SetUseCustomerTaxCodeFieldValue(ByVal val As Boolean) to assure type safety.
        ''' </remarks>
        Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As String)
            ' The flag text goes to SetString unchanged. Whether "1", "yes" or "" is accepted is
            ' decided there, not here.
            Me.SetString(val, TableUtils.UseCustomerTaxCodeColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, UseCustomerTaxCode, 
        ''' which is of type Boolean and maps to column "Suppliers"."UseCustomerTaxCode".  
        ''' </summary>
        Public Sub SetUseCustomerTaxCodeFieldValue(ByVal val As Boolean)
            ' The Boolean is wrapped directly, so only True or False can be set through this
            ' overload.
            Me.SetValue(New ColumnValue(val), TableUtils.UseCustomerTaxCodeColumn)
        End Sub

#End Region


#Region "CreditLimit"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetCreditLimitValue() As ColumnValue
            Return Me.GetValue(TableUtils.CreditLimitColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetCreditLimitFieldValue() As Double
            Return Me.GetValue(TableUtils.CreditLimitColumn).ToDouble()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetCreditLimitFieldValue(ByVal val As ColumnValue)
            ' The ColumnValue goes to SetValue untouched. This method does no Double conversion or
            ' rounding.
            Me.SetValue(val, TableUtils.CreditLimitColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToDouble(String value) function to convert the string to Double.
        ''' Use overloaded SetCreditLimitFieldValue(ByVal val As Double) to assure type safety.
        ''' </remarks>
        Public Sub SetCreditLimitFieldValue(ByVal val As String)
            ' Text such as "1,234.50" goes to SetString untouched. No parsing or culture handling
            ' is done here, so how the separators are read is decided there.
            Me.SetString(val, TableUtils.CreditLimitColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        Public Sub SetCreditLimitFieldValue(ByVal val As Double)
            ' The column holds a binary Double, so decimal amounts are approximate. For example,
            ' 0.1 + 0.2 gives 0.30000000000000004, not 0.3. Compare limits against balances with a
            ' tolerance, or round them, instead of testing for exact equality.
            Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        Public Sub SetCreditLimitFieldValue(ByVal val As Decimal)
            ' The ColumnValue is built from the Decimal as passed. This method does not turn it
            ' into a Double, so an amount such as 1234.56 keeps its Decimal value up to SetValue.
            Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CreditLimit, 
        ''' which is of type Double and maps to column "Suppliers"."CreditLimit".  
        ''' </summary>
        Public Sub SetCreditLimitFieldValue(ByVal val As Long)
            ' An Int32 argument such as 5000 binds here, because Long is the narrowest widening
            ' target among Double, Decimal and Long. A Single argument binds to the Double
            ' overload instead.
            Me.SetValue(New ColumnValue(val), TableUtils.CreditLimitColumn)
        End Sub

#End Region


#Region "CurrentBalance"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetCurrentBalanceValue() As ColumnValue
            Return Me.GetValue(TableUtils.CurrentBalanceColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetCurrentBalanceFieldValue() As Double
            Return Me.GetValue(TableUtils.CurrentBalanceColumn).ToDouble()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetCurrentBalanceFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.CurrentBalanceColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToDouble(String value) function to convert the string to Double.
        ''' Use overloaded SetCurrentBalanceFieldValue(ByVal val As Double) to assure type safety.
        ''' </remarks>
        Public Sub SetCurrentBalanceFieldValue(ByVal val As String)
            ' The balance text is passed to SetString without parsing here. Empty or malformed
            ' text is handled, or refused, there.
            Me.SetString(val, TableUtils.CurrentBalanceColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        Public Sub SetCurrentBalanceFieldValue(ByVal val As Double)
            ' Balances are binary Doubles. Repeatedly adding amounts like 0.10 drifts: ten
            ' additions of 0.1 give 0.9999999999999999, not 1. Round before comparing or
            ' displaying a balance.
            Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        Public Sub SetCurrentBalanceFieldValue(ByVal val As Decimal)
            ' The Decimal is wrapped as it is. No conversion to Double is done in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, CurrentBalance, 
        ''' which is of type Double and maps to column "Suppliers"."CurrentBalance".  
        ''' </summary>
        Public Sub SetCurrentBalanceFieldValue(ByVal val As Long)
            ' Int32, Short and Byte arguments resolve to this Long overload. Single arguments
            ' resolve to the Double overload.
            Me.SetValue(New ColumnValue(val), TableUtils.CurrentBalanceColumn)
        End Sub

#End Region


#Region "TotalDeposits"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetTotalDepositsValue() As ColumnValue
            Return Me.GetValue(TableUtils.TotalDepositsColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetTotalDepositsFieldValue() As Double
            Return Me.GetValue(TableUtils.TotalDepositsColumn).ToDouble()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetTotalDepositsFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.TotalDepositsColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToDouble(String value) function to convert the string to Double.
        ''' Use overloaded SetTotalDepositsFieldValue(ByVal val As Double) to assure type safety.
        ''' </remarks>
        Public Sub SetTotalDepositsFieldValue(ByVal val As String)
            ' The text reaches SetString unchanged. This method neither parses nor validates it.
            Me.SetString(val, TableUtils.TotalDepositsColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        Public Sub SetTotalDepositsFieldValue(ByVal val As Double)
            ' Totals are kept as binary Doubles, so a sum of many deposits can be off in the last
            ' digits. For example, 0.1 + 0.2 is 0.30000000000000004. Round before comparing
            ' totals.
            Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        Public Sub SetTotalDepositsFieldValue(ByVal val As Decimal)
            ' The ColumnValue is built from the Decimal itself. It is not converted to Double
            ' here.
            Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, TotalDeposits, 
        ''' which is of type Double and maps to column "Suppliers"."TotalDeposits".  
        ''' </summary>
        Public Sub SetTotalDepositsFieldValue(ByVal val As Long)
            ' An Int32 argument binds here rather than to the Double or Decimal overload, because
            ' Long is the most specific of the three.
            Me.SetValue(New ColumnValue(val), TableUtils.TotalDepositsColumn)
        End Sub

#End Region


#Region "LastSaleDate"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, LastSaleDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastSaleDate".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetLastSaleDateValue() As ColumnValue
            ' The unconverted value is returned here, so a missing sale date is not turned into a
            ' DateTime.
            Return Me.GetValue(TableUtils.LastSaleDateColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, LastSaleDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastSaleDate".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetLastSaleDateFieldValue() As DateTime
            ' The return type cannot be Nothing. An empty column comes back as whatever DateTime
            ' ToDateTime produces, so read GetLastSaleDateValue when a missing date must be told
            ' apart.
            Return Me.GetValue(TableUtils.LastSaleDateColumn).ToDateTime()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, LastSaleDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastSaleDate".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetLastSaleDateFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.LastSaleDateColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, LastSaleDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastSaleDate".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the System.DateTime.Parse(String value) function to convert the string to DateTime.
        ''' Use overloaded SetLastSaleDateFieldValue(ByVal val As DateTime) to assure type safety.
        ''' </remarks>
        Public Sub SetLastSaleDateFieldValue(ByVal val As String)
            ' The text is passed to SetString without any parsing here, so day and month order and
            ' empty input are decided there.
            Me.SetString(val, TableUtils.LastSaleDateColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, LastSaleDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastSaleDate".  
        ''' </summary>
        Public Sub SetLastSaleDateFieldValue(ByVal val As DateTime)
            ' The full DateTime, time of day included, is passed on. No truncation to a date is
            ' done here.
            Me.SetValue(New ColumnValue(val), TableUtils.LastSaleDateColumn)
        End Sub

#End Region


#Region "LastPaymentDate"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, LastPaymentDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastPaymentDate".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetLastPaymentDateValue() As ColumnValue
            Return Me.GetValue(TableUtils.LastPaymentDateColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, LastPaymentDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastPaymentDate".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetLastPaymentDateFieldValue() As DateTime
            ' Because the result is a plain DateTime, a missing payment date cannot be told apart
            ' here from a stored one. GetLastPaymentDateValue gives the unconverted value.
            Return Me.GetValue(TableUtils.LastPaymentDateColumn).ToDateTime()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, LastPaymentDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastPaymentDate".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetLastPaymentDateFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.LastPaymentDateColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, LastPaymentDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastPaymentDate".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the System.DateTime.Parse(String value) function to convert the string to DateTime.
        ''' Use overloaded SetLastPaymentDateFieldValue(ByVal val As DateTime) to assure type safety.
        ''' </remarks>
        Public Sub SetLastPaymentDateFieldValue(ByVal val As String)
            ' This method does not parse the date text. SetString alone decides how it is read and
            ' what happens to empty or invalid input.
            Me.SetString(val, TableUtils.LastPaymentDateColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, LastPaymentDate, 
        ''' which is of type DateTime and maps to column "Suppliers"."LastPaymentDate".  
        ''' </summary>
        Public Sub SetLastPaymentDateFieldValue(ByVal val As DateTime)
            ' The DateTime goes into the ColumnValue as given, with its time part.
            Me.SetValue(New ColumnValue(val), TableUtils.LastPaymentDateColumn)
        End Sub

#End Region


#Region "HighestInvoiceAmount"
        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        ''' <remarks>
        ''' This method, has a more specific return type than the similarly named GetValue() method in the record's base class.  
        ''' In addition, this method takes advantage of the record's associated Field to provide more specific information such as 
        ''' the maximum number of characters a value of this type can have 
        ''' (e.g., to display in UI controls). 
        ''' </remarks>
        Public Function GetHighestInvoiceAmountValue() As ColumnValue
            Return Me.GetValue(TableUtils.HighestInvoiceAmountColumn)
        End Function


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        ''' <remarks>
        ''' The value is returned in its raw, string form.  The mapping of null values to business appropriate defaults
        ''' occurs in this method as well.
        ''' </remarks>
        Public Function GetHighestInvoiceAmountFieldValue() As Double
            ' The return is a plain Double, so an empty column and a stored amount look alike
            ' here. GetHighestInvoiceAmountValue gives the raw value.
            Return Me.GetValue(TableUtils.HighestInvoiceAmountColumn).ToDouble()
        End Function


        ''' <summary>
        ''' Sets the underlying value for the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        ''' <remarks>
        ''' Mandatory values MUST have a value other than Nothing.  Trying to set 
        ''' a mandatory field to Nothing results in a Database error.            
        ''' </remarks>
        Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.HighestInvoiceAmountColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        ''' <remarks>
        ''' Relays on the Convert.ToDouble(String value) function to convert the string to Double.
        ''' Use overloaded SetHighestInvoiceAmountFieldValue(ByVal val As Double) to assure type safety.
        ''' </remarks>
        Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As String)
            ' The text goes straight to SetString. No parsing, trimming or culture handling is
            ' done here.
            Me.SetString(val, TableUtils.HighestInvoiceAmountColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Double)
            ' The amount is stored as a binary Double, so an invoice of 19.99 is held as the
            ' nearest Double, not exactly 19.99. Keep this in mind when the value is compared with
            ' another invoice amount.
            Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value for the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Decimal)
            ' The Decimal is wrapped directly. No conversion to Double happens in this method.
            Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
        End Sub


        ''' <summary>
        ''' Sets the underlying value for the associated field, HighestInvoiceAmount, 
        ''' which is of type Double and maps to column "Suppliers"."HighestInvoiceAmount".  
        ''' </summary>
        Public Sub SetHighestInvoiceAmountFieldValue(ByVal val As Long)
            ' Int32 arguments resolve to this Long overload. Single arguments resolve to the
            ' Double one.
            Me.SetValue(New ColumnValue(val), TableUtils.HighestInvoiceAmountColumn)
        End Sub

#End Region


#End Region

#Region "Convenience methods to get field names"
        ''' <summary>
        ''' Get and Set do the same steps as GetSupplierCodeFieldValue and
        ''' SetSupplierCodeFieldValue(String), so the property and those methods always agree.
        ''' </summary>
        Public Property SupplierCode() As String


            Get
                ' This gives the same result as GetSupplierCodeFieldValue, because both call
                ' ToString() on the same ColumnValue.
                Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.SupplierCodeColumn)
            End Set
        End Property

        Public Property SupplierTitle() As String


            Get
                Return Me.GetValue(TableUtils.SupplierTitleColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.SupplierTitleColumn)
            End Set
        End Property

        Public Property CategoryID() As Int32


            Get
                ' This reads the same value with the same ToInt32 conversion as
                ' GetCategoryIDFieldValue, so an empty column gives the same number through either
                ' route.
                Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
            End Get
            Set(ByVal value As Int32)
                ' The setter takes an Int32 and builds the ColumnValue from it directly. The
                ' SetCategoryIDFieldValue overloads have no Int32 form, so an Int32 passed to them
                ' goes through the Long overload instead.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.CategoryIDColumn)
            End Set
        End Property

        Public Property PurchaseRepresantative() As String


            Get
                Return Me.GetValue(TableUtils.PurchaseRepresantativeColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.PurchaseRepresantativeColumn)
            End Set
        End Property

        Public Property SupportRepresantative() As String


            Get
                Return Me.GetValue(TableUtils.SupportRepresantativeColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.SupportRepresantativeColumn)
            End Set
        End Property

        Public Property SupplierType() As String


            Get
                Return Me.GetValue(TableUtils.SupplierTypeColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.SupplierTypeColumn)
            End Set
        End Property

        Public Property Explanations() As String


            Get
                Return Me.GetValue(TableUtils.ExplanationsColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.ExplanationsColumn)
            End Set
        End Property

        Public Property CustomerSince() As DateTime


            Get
                ' The conversion matches GetCustomerSinceFieldValue, so both return the same
                ' DateTime for an empty column.
                Return Me.GetValue(TableUtils.CustomerSinceColumn).ToDateTime()
            End Get
            Set(ByVal value As DateTime)
                ' The DateTime is stored with its time part. Nothing here reduces it to a date.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.CustomerSinceColumn)
            End Set
        End Property

        Public Property Currency() As String


            Get
                Return Me.GetValue(TableUtils.CurrencyColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.CurrencyColumn)
            End Set
        End Property

        Public Property Picture() As Byte()


            Get
                ' This returns the same ToBinary result as GetPictureFieldValue. Check for Nothing
                ' and for zero length before use.
                Return Me.GetValue(TableUtils.PictureColumn).ToBinary()
            End Get
            Set(ByVal value As Byte())
                ' The array reference is passed on as is, so the same caution applies as for
                ' SetPictureFieldValue(Byte()).
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.PictureColumn)
            End Set
        End Property

        Public Property ABN() As String


            Get
                Return Me.GetValue(TableUtils.ABNColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.ABNColumn)
            End Set
        End Property

        Public Property ABNBranch() As String


            Get
                Return Me.GetValue(TableUtils.ABNBranchColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.ABNBranchColumn)
            End Set
        End Property

        Public Property GLExpenseAccountID() As Int32


            Get
                Return Me.GetValue(TableUtils.GLExpenseAccountIDColumn).ToInt32()
            End Get
            Set(ByVal value As Int32)
                ' This is the only accessor here that builds the account ID from an Int32. An
                ' Int32 given to SetGLExpenseAccountIDFieldValue resolves to its Long overload.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.GLExpenseAccountIDColumn)
            End Set
        End Property

        Public Property TermsID() As Int32


            Get
                Return Me.GetValue(TableUtils.TermsIDColumn).ToInt32()
            End Get
            Set(ByVal value As Int32)
                ' The value is wrapped as an Int32. The method overloads reach the same column
                ' from Long, Double, Decimal or text.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.TermsIDColumn)
            End Set
        End Property

        Public Property BankAccountID() As Int32


            Get
                Return Me.GetValue(TableUtils.BankAccountIDColumn).ToInt32()
            End Get
            Set(ByVal value As Int32)
                ' This is the only Int32 path to BankAccountID in this class. The Set method
                ' overloads take Long, Double, Decimal or String.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.BankAccountIDColumn)
            End Set
        End Property

        Public Property TaxCode() As String


            Get
                Return Me.GetValue(TableUtils.TaxCodeColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.TaxCodeColumn)
            End Set
        End Property

        Public Property UseCustomerTaxCode() As Boolean


            Get
                ' This matches GetUseCustomerTaxCodeFieldValue, so an empty flag looks the same
                ' through either route.
                Return Me.GetValue(TableUtils.UseCustomerTaxCodeColumn).ToBoolean()
            End Get
            Set(ByVal value As Boolean)
                ' Only True or False can be assigned through this property. Text goes through
                ' SetUseCustomerTaxCodeFieldValue(String).
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.UseCustomerTaxCodeColumn)
            End Set
        End Property

        Public Property CreditLimit() As Double


            Get
                Return Me.GetValue(TableUtils.CreditLimitColumn).ToDouble()
            End Get
            Set(ByVal value As Double)
                ' Assigning an Int32 such as 5000 here widens it to Double before the ColumnValue
                ' is built. SetCreditLimitFieldValue(5000) would take the Long overload instead.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.CreditLimitColumn)
            End Set
        End Property

        Public Property CurrentBalance() As Double


            Get
                Return Me.GetValue(TableUtils.CurrentBalanceColumn).ToDouble()
            End Get
            Set(ByVal value As Double)
                ' The value is always a Double by the time it is wrapped, whatever numeric type
                ' the caller assigned.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.CurrentBalanceColumn)
            End Set
        End Property

        Public Property TotalDeposits() As Double


            Get
                Return Me.GetValue(TableUtils.TotalDepositsColumn).ToDouble()
            End Get
            Set(ByVal value As Double)
                ' An Integer or Decimal assigned here is converted to Double by the property's
                ' type before the ColumnValue is built.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.TotalDepositsColumn)
            End Set
        End Property

        Public Property LastSaleDate() As DateTime


            Get
                Return Me.GetValue(TableUtils.LastSaleDateColumn).ToDateTime()
            End Get
            Set(ByVal value As DateTime)
                ' The full DateTime, including the time of day, is passed to SetValue.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.LastSaleDateColumn)
            End Set
        End Property

        Public Property LastPaymentDate() As DateTime


            Get
                Return Me.GetValue(TableUtils.LastPaymentDateColumn).ToDateTime()
            End Get
            Set(ByVal value As DateTime)
                ' The value is wrapped as given, time part included.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.LastPaymentDateColumn)
            End Set
        End Property

        Public Property HighestInvoiceAmount() As Double


            Get
                Return Me.GetValue(TableUtils.HighestInvoiceAmountColumn).ToDouble()
            End Get
            Set(ByVal value As Double)
                ' Assigned values are held as Double from this point, so a Decimal amount loses
                ' its exact decimal form on assignment.
                Dim columnValue As ColumnValue = New ColumnValue(value)
                Me.SetValue(columnValue, TableUtils.HighestInvoiceAmountColumn)
            End Set
        End Property

#End Region

    End Class

End Namespace
