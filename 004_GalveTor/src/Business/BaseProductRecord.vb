Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Util

Namespace Business

    ''' <summary>
    ''' Typed wrapper over one ProductTable row. Every field read and write goes through GetValue or
    ''' SetValue, using a column taken from the shared TableUtils.
    ''' </summary>
    Public Class BaseProductRecord
        Inherits PrimaryKeyRecord

        ''' <summary>
        ''' Protected, so records are created only through a derived class. Each new record is bound
        ''' to the one shared ProductTable instance.
        ''' </summary>
        Protected Sub New()
            ' TableUtils is a Shared ReadOnly field, so its initializer has run before any
            ' instance constructor and is already set when it is passed to the base here.
            MyBase.New(TableUtils)
        End Sub
        
        ''' <summary>
        ''' Wraps an existing PrimaryKeyRecord, passing the same shared table so that its columns
        ''' resolve against ProductTable.
        ''' </summary>
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)
        End Sub
        

        ' -------------------------------------------------------------------------
        ' Accessors for fields
        ' -------------------------------------------------------------------------

        ''' <summary>
        ''' Gets the value of the ProductCode field.    
        ''' </summary>
        Public Function GetProductCodeValue() As ColumnValue
            ' Returns the ColumnValue itself with no conversion, so callers can inspect it before
            ' choosing a native type.
            Return GetValue(TableUtils.ProductCodeColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the ProductCode field.
        ''' </summary>
        Public Function GetProductCodeFieldValue() As String
            ' Uses the same column and ToString conversion as the ProductCode property. Change
            ' both together, or the two read paths will disagree.
            Return GetValue(TableUtils.ProductCodeColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the ProductCode field.
        ''' </summary>
        Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
            ' Stores the given ColumnValue unchanged. The String overload below is the one that
            ' builds the wrapper.
            SetValue(val, TableUtils.ProductCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the ProductCode field.
        ''' </summary>
        Public Sub SetProductCodeFieldValue(ByVal val As String)
            ' Has the same effect as the ProductCode property setter: it wraps the string in a
            ' ColumnValue and stores it on the ProductCode column.
            SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the ProductName field.    
        ''' </summary>
        Public Function GetProductNameValue() As ColumnValue
            Return GetValue(TableUtils.ProductNameColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the ProductName field.
        ''' </summary>
        Public Function GetProductNameFieldValue() As String
            ' Same column and ToString conversion as the ProductName property; keep the two in
            ' step.
            Return GetValue(TableUtils.ProductNameColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the ProductName field.
        ''' </summary>
        Public Sub SetProductNameFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.ProductNameColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the ProductName field.
        ''' </summary>
        Public Sub SetProductNameFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the CategoryID field.    
        ''' </summary>
        Public Function GetCategoryIDValue() As ColumnValue
            ' Returns the raw ColumnValue. Callers that need a number use GetCategoryIDFieldValue
            ' or the CategoryID property instead.
            Return GetValue(TableUtils.CategoryIDColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the CategoryID field.
        ''' </summary>
        Public Function GetCategoryIDFieldValue() As Integer
            ' Whichever overload stored the value, it is read back only through ToInt32, so
            ' callers always receive an Integer.
            Return GetValue(TableUtils.CategoryIDColumn).ToInt32()
        End Function

        ''' <summary>
        ''' Sets the value of the CategoryID field.
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
            ' Stores the given ColumnValue unchanged, with no numeric conversion in this class.
            SetValue(val, TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying numeric value of the CategoryID field.
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As String)
            ' Unlike the text fields, a string for CategoryID is handed to SetString instead of
            ' being wrapped directly in a ColumnValue.
            SetString(val, TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the CategoryID field.
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Double)
            ' Double and Decimal arguments are wrapped as given. Both getters still read this
            ' column through ToInt32.
            SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the CategoryID field.
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
            SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the CategoryID field.
        ''' </summary>
        Public Sub SetCategoryIDFieldValue(ByVal val As Long)
            ' An Integer argument binds to this Long overload, because Long is the narrowest
            ' widening conversion from Integer. For example, SetCategoryIDFieldValue(5) lands
            ' here, not on Double or Decimal.
            SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Sub


        ''' <summary>
        ''' Gets the value of the StockCode field.    
        ''' </summary>
        Public Function GetStockCodeValue() As ColumnValue
            Return GetValue(TableUtils.StockCodeColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the StockCode field.
        ''' </summary>
        Public Function GetStockCodeFieldValue() As String
            ' Same column and ToString conversion as the StockCode property; keep the two in step.
            Return GetValue(TableUtils.StockCodeColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the StockCode field.
        ''' </summary>
        Public Sub SetStockCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.StockCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the StockCode field.
        ''' </summary>
        Public Sub SetStockCodeFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the UnitCode field.    
        ''' </summary>
        Public Function GetUnitCodeValue() As ColumnValue
            Return GetValue(TableUtils.UnitCodeColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the UnitCode field.
        ''' </summary>
        Public Function GetUnitCodeFieldValue() As String
            ' Same column and ToString conversion as the UnitCode property; keep the two in step.
            Return GetValue(TableUtils.UnitCodeColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the UnitCode field.
        ''' </summary>
        Public Sub SetUnitCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.UnitCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the UnitCode field.
        ''' </summary>
        Public Sub SetUnitCodeFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the CustomersPartCode field.    
        ''' </summary>
        Public Function GetCustomersPartCodeValue() As ColumnValue
            Return GetValue(TableUtils.CustomersPartCodeColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the CustomersPartCode field.
        ''' </summary>
        Public Function GetCustomersPartCodeFieldValue() As String
            ' Same column and ToString conversion as the CustomersPartCode property; keep the two
            ' in step.
            Return GetValue(TableUtils.CustomersPartCodeColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the CustomersPartCode field.
        ''' </summary>
        Public Sub SetCustomersPartCodeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.CustomersPartCodeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the CustomersPartCode field.
        ''' </summary>
        Public Sub SetCustomersPartCodeFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the ProductType field.    
        ''' </summary>
        Public Function GetProductTypeValue() As ColumnValue
            Return GetValue(TableUtils.ProductTypeColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the ProductType field.
        ''' </summary>
        Public Function GetProductTypeFieldValue() As String
            ' Same column and ToString conversion as the ProductType property; keep the two in
            ' step.
            Return GetValue(TableUtils.ProductTypeColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the ProductType field.
        ''' </summary>
        Public Sub SetProductTypeFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.ProductTypeColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the ProductType field.
        ''' </summary>
        Public Sub SetProductTypeFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.ProductTypeColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the DepartmentNo field.    
        ''' </summary>
        Public Function GetDepartmentNoValue() As ColumnValue
            Return GetValue(TableUtils.DepartmentNoColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the DepartmentNo field.
        ''' </summary>
        Public Function GetDepartmentNoFieldValue() As String
            ' DepartmentNo is read and written only as a String here, so callers comparing it as a
            ' number must convert it themselves.
            Return GetValue(TableUtils.DepartmentNoColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the DepartmentNo field.
        ''' </summary>
        Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.DepartmentNoColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the DepartmentNo field.
        ''' </summary>
        Public Sub SetDepartmentNoFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the ShortDescription field.    
        ''' </summary>
        Public Function GetShortDescriptionValue() As ColumnValue
            Return GetValue(TableUtils.ShortDescriptionColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the ShortDescription field.
        ''' </summary>
        Public Function GetShortDescriptionFieldValue() As String
            ' Same column and ToString conversion as the ShortDescription property; keep the two
            ' in step.
            Return GetValue(TableUtils.ShortDescriptionColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the ShortDescription field.
        ''' </summary>
        Public Sub SetShortDescriptionFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.ShortDescriptionColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the ShortDescription field.
        ''' </summary>
        Public Sub SetShortDescriptionFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.ShortDescriptionColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the Explanations field.    
        ''' </summary>
        Public Function GetExplanationsValue() As ColumnValue
            Return GetValue(TableUtils.ExplanationsColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the Explanations field.
        ''' </summary>
        Public Function GetExplanationsFieldValue() As String
            ' Same column and ToString conversion as the Explanations property; keep the two in
            ' step.
            Return GetValue(TableUtils.ExplanationsColumn).ToString()
        End Function

        ''' <summary>
        ''' Sets the value of the Explanations field.
        ''' </summary>
        Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.ExplanationsColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the Explanations field.
        ''' </summary>
        Public Sub SetExplanationsFieldValue(ByVal val As String)
            SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the SmallImage field.    
        ''' </summary>
        Public Function GetSmallImageValue() As ColumnValue
            Return GetValue(TableUtils.SmallImageColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the SmallImage field.
        ''' </summary>
        Public Function GetSmallImageFieldValue() As Byte()
            ' Reads the column through ToBinary, the same conversion the SmallImage property uses.
            Return GetValue(TableUtils.SmallImageColumn).ToBinary()
        End Function

        ''' <summary>
        ''' Sets the value of the SmallImage field.
        ''' </summary>
        Public Sub SetSmallImageFieldValue(ByVal val As ColumnValue)
            SetValue(val, TableUtils.SmallImageColumn)
        End Sub

        ''' <summary>
        ''' Sets the value of the SmallImage field from a string.
        ''' </summary>
        Public Sub SetSmallImageFieldValue(ByVal val As String)
            ' A string for SmallImage goes to SetString rather than into a ColumnValue, unlike the
            ' Byte() overload below.
            SetString(val, TableUtils.SmallImageColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the SmallImage field.
        ''' </summary>
        Public Sub SetSmallImageFieldValue(ByVal val As Byte())
            SetValue(New ColumnValue(val), TableUtils.SmallImageColumn)
        End Sub

        ''' <summary>
        ''' Gets the value of the Active field.    
        ''' </summary>
        Public Function GetActiveValue() As ColumnValue
            Return GetValue(TableUtils.ActiveColumn)
        End Function

        ''' <summary>
        ''' Gets the underlying native value of the Active field.
        ''' </summary>
        Public Function GetActiveFieldValue() As Boolean
            ' Reads through ToBoolean, matching the Active property getter.
            Return GetValue(TableUtils.ActiveColumn).ToBoolean()
        End Function

        ''' <summary>
        ''' Sets the value of the Active field.
        ''' </summary>
        Public Sub SetActiveFieldValue(ByVal val As ColumnValue)
            ' Stores the given ColumnValue on the Active column as it is, with no SetString step.
            SetValue(val, TableUtils.ActiveColumn)
        End Sub

        ''' <summary>
        ''' Sets the value of the Active field from a string.
        ''' </summary>
        Public Sub SetActiveFieldValue(ByVal val As String)
            ' A string for Active goes to SetString. The Boolean overload below wraps the value in
            ' a ColumnValue instead.
            SetString(val, TableUtils.ActiveColumn)
        End Sub

        ''' <summary>
        ''' Sets the underlying value of the Active field.
        ''' </summary>
        Public Sub SetActiveFieldValue(ByVal val As Boolean)
            SetValue(New ColumnValue(val), TableUtils.ActiveColumn)
        End Sub


        ' -------------------------------------------------------------------------
        ' Properties for Fields
        ' -------------------------------------------------------------------------

        ''' <summary>
        ''' Gets or sets the value of the ProductCode field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property ProductCode() As String
            Get
                        ' Shares its conversion with GetProductCodeFieldValue; a change to one
                        ' read path belongs in the other as well.
                        Return GetValue(TableUtils.ProductCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the ProductName field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property ProductName() As String
            Get
                        Return GetValue(TableUtils.ProductNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the CategoryID field.
        ''' 
        ''' The potential range of values for this field is dependent
        ''' on the value of related data in the underlying database.
        ''' </summary>
        Public Property CategoryID() As Integer
            Get
                        ' Same ToInt32 read as GetCategoryIDFieldValue; keep the two in step.
                        Return GetValue(TableUtils.CategoryIDColumn).ToInt32()
            End Get
            Set(ByVal val As Integer)
                ' The property setter takes Integer, while the method overloads take Double,
                ' Decimal, Long, String or ColumnValue. All of them write the same CategoryID
                ' column.
                SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the StockCode field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property StockCode() As String
            Get
                        Return GetValue(TableUtils.StockCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.StockCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the UnitCode field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property UnitCode() As String
            Get
                        Return GetValue(TableUtils.UnitCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.UnitCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the CustomersPartCode field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property CustomersPartCode() As String
            Get
                        Return GetValue(TableUtils.CustomersPartCodeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the ProductType field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property ProductType() As String
            Get
                        Return GetValue(TableUtils.ProductTypeColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.ProductTypeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the DepartmentNo field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property DepartmentNo() As String
            Get
                        ' Same ToString read as GetDepartmentNoFieldValue; keep the two in step.
                        Return GetValue(TableUtils.DepartmentNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the ShortDescription field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property ShortDescription() As String
            Get
                        Return GetValue(TableUtils.ShortDescriptionColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.ShortDescriptionColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the Explanations field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property Explanations() As String
            Get
                        Return GetValue(TableUtils.ExplanationsColumn).ToString()
            End Get
            Set(ByVal val As String)
                SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the SmallImage field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property SmallImage() As Byte()
            Get
                        ' Same ToBinary read as GetSmallImageFieldValue; keep the two in step.
                        Return GetValue(TableUtils.SmallImageColumn).ToBinary()
            End Get
            Set(ByVal val As Byte())
                ' Wraps the array the same way as the Byte() overload of SetSmallImageFieldValue.
                SetValue(New ColumnValue(val), TableUtils.SmallImageColumn)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the value of the Active field.
        ''' 
        ''' The potential range of values for this field is infinite.     
        ''' </summary>
        Public Property Active() As Boolean
            Get
                        Return GetValue(TableUtils.ActiveColumn).ToBoolean()
            End Get
            Set(ByVal val As Boolean)
                ' Wraps the Boolean the same way as the Boolean overload of SetActiveFieldValue,
                ' not through SetString.
                SetValue(New ColumnValue(val), TableUtils.ActiveColumn)
            End Set
        End Property


        ' -------------------------------------------------------------------------
        '  Table Utils Shortcut
        ' -------------------------------------------------------------------------

        ''' <summary>
        ''' This is a convenience property that provides direct access to the 
        ''' table singleton from the associated record class, thus avoiding the
        ''' the need to reference the singleton via the table class name.
        ''' </summary>
        Public Shared ReadOnly TableUtils As ProductTable = ProductTable.Instance

    End Class

End Namespace
