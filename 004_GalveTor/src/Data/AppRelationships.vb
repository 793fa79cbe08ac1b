' Defines the data-layer table class for equipment types and a keyless record class over the
' issues view, whose members read and write that view's columns. Every column access in the record
' goes through the shared TableUtils instance. TableUtils supplies the column objects and is also
' passed to the base class as the record's table when a record is built. Each column has two
' layers of access. There are Get/Set methods that return either the raw ColumnValue or a
' converted field value, with several typed setter overloads. There is also a matching property
' that converts on read and wraps the assigned value in a ColumnValue on write.
#Region "Imports statements"

Option Strict On

Imports GalveTor.Business

Imports GalveTor.Data
Imports GalveTor.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Collections
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

#Region "EquipmentTypeSqlTable class"

Namespace Data
''' <summary>
''' Adds nothing to BaseEquipmentTypeSqlTable, and its parameterless constructor does no work of its
''' own, so all table behaviour comes from the base class.
''' </summary>
Public Class EquipmentTypeSqlTable
	Inherits BaseEquipmentTypeSqlTable
		
    Public Sub New()
	 
	End Sub
End Class
End Namespace

#End Region

' "Business" object definitions
#Region "Deprecated class"


#End Region

#Region "IssuesRecord class"

Namespace Business
''' <summary>
''' Record over the issues view that derives from KeylessRecord, so it is bound to a table without a
''' key. Each member maps one view column to a typed value through the column objects of TableUtils.
''' </summary>
Public Class BaseIssuesRecord
    Inherits KeylessRecord

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' Binds a new empty record to the shared issues view, cast to KeylessTable for the base
    ''' constructor. TableUtils is a Shared ReadOnly field, so it is already assigned when any
    ''' instance constructor runs.
    ''' </summary>
    Protected Sub New()
		MyBase.New(CType(TableUtils, KeylessTable))
	End Sub

    ''' <summary>
    ''' Builds from an existing KeylessRecord with the issues view as its table, so code holding a
    ''' generic record can use the typed members below.
    ''' </summary>
    Protected Sub New(ByVal record As KeylessRecord)
        MyBase.New(record, CType(TableUtils, KeylessTable))
    End Sub

#Region "IssueID"

    ''' <summary>
    ''' Returns the stored ColumnValue unconverted, so callers can inspect or pass it on.
    ''' GetIssueIDFieldValue instead always converts to Int32.
    ''' </summary>
    Public Function GetIssueIDValue() As ColumnValue
        Return GetValue(TableUtils.IssueIDColumn)
    End Function

    ''' <summary>
    ''' Conversion is done by ColumnValue.ToInt32, so what an unset column yields is decided there.
    ''' When the value may be absent, inspect GetIssueIDValue first.
    ''' </summary>
    Public Function GetIssueIDFieldValue() As Int32
        Return GetValue(TableUtils.IssueIDColumn).ToInt32()
    End Function

    Public Sub SetIssueIDFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.IssueIDColumn)
    End Sub
	
	''' <summary>
	''' This overload calls SetString rather than wrapping the text in a ColumnValue as the
	''' text-column setters do, so the string reaches the record as text for this integer column.
	''' The date setters follow the same pattern.
	''' </summary>
	Public Sub SetIssueIDFieldValue(ByVal val As String)
        SetString(val, TableUtils.IssueIDColumn)
    End Sub

    ''' <summary>
    ''' The Double, Decimal and Int64 overloads let callers pass those types without converting
    ''' first. Each is wrapped in a ColumnValue as given, so nothing here narrows it to the Int32
    ''' that the getter returns.
    ''' </summary>
    Public Sub SetIssueIDFieldValue(ByVal val As Double)

        SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
    End Sub

    Public Sub SetIssueIDFieldValue(ByVal val As Decimal)

        SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
    End Sub

    Public Sub SetIssueIDFieldValue(ByVal val As Int64)

        SetValue(New ColumnValue(val), TableUtils.IssueIDColumn)
    End Sub

#End Region

#Region "Category"

    Public Function GetCategoryValue() As ColumnValue
        Return GetValue(TableUtils.CategoryColumn)
    End Function

    Public Function GetCategoryFieldValue() As String
        ' ToString is applied to whatever the ColumnValue holds, so this getter and the Category
        ' property always return the same text.
        Return GetValue(TableUtils.CategoryColumn).ToString()
    End Function

    Public Sub SetCategoryFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CategoryColumn)
    End Sub
	
	''' <summary>
	''' Wraps the text in a new ColumnValue instead of calling SetString. Every text column below
	''' uses this same pattern for its String setter.
	''' </summary>
	Public Sub SetCategoryFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
    End Sub

#End Region

#Region "CustomerCode"

    Public Function GetCustomerCodeValue() As ColumnValue
        Return GetValue(TableUtils.CustomerCodeColumn)
    End Function

    Public Function GetCustomerCodeFieldValue() As String
        Return GetValue(TableUtils.CustomerCodeColumn).ToString()
    End Function

    Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CustomerCodeColumn)
    End Sub
	
	Public Sub SetCustomerCodeFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
    End Sub

#End Region

#Region "CustomerTitle"

    Public Function GetCustomerTitleValue() As ColumnValue
        Return GetValue(TableUtils.CustomerTitleColumn)
    End Function

    Public Function GetCustomerTitleFieldValue() As String
        Return GetValue(TableUtils.CustomerTitleColumn).ToString()
    End Function

    Public Sub SetCustomerTitleFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CustomerTitleColumn)
    End Sub
	
	Public Sub SetCustomerTitleFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.CustomerTitleColumn)
    End Sub

#End Region

#Region "ProductCode"

    Public Function GetProductCodeValue() As ColumnValue
        Return GetValue(TableUtils.ProductCodeColumn)
    End Function

    Public Function GetProductCodeFieldValue() As String
        Return GetValue(TableUtils.ProductCodeColumn).ToString()
    End Function

    Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ProductCodeColumn)
    End Sub
	
	Public Sub SetProductCodeFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
    End Sub

#End Region

#Region "ProductName"

    Public Function GetProductNameValue() As ColumnValue
        Return GetValue(TableUtils.ProductNameColumn)
    End Function

    Public Function GetProductNameFieldValue() As String
        Return GetValue(TableUtils.ProductNameColumn).ToString()
    End Function

    Public Sub SetProductNameFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ProductNameColumn)
    End Sub
	
	Public Sub SetProductNameFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
    End Sub

#End Region

#Region "IssueTitle"

    Public Function GetIssueTitleValue() As ColumnValue
        Return GetValue(TableUtils.IssueTitleColumn)
    End Function

    Public Function GetIssueTitleFieldValue() As String
        Return GetValue(TableUtils.IssueTitleColumn).ToString()
    End Function

    Public Sub SetIssueTitleFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.IssueTitleColumn)
    End Sub
	
	Public Sub SetIssueTitleFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.IssueTitleColumn)
    End Sub

#End Region

#Region "IssueDate"

    Public Function GetIssueDateValue() As ColumnValue
        Return GetValue(TableUtils.IssueDateColumn)
    End Function

    ''' <summary>
    ''' DateTime is a value type, so this signature cannot return Nothing. An unset date must be
    ''' recognised through GetIssueDateValue rather than through this result.
    ''' </summary>
    Public Function GetIssueDateFieldValue() As DateTime
        Return GetValue(TableUtils.IssueDateColumn).ToDateTime()
    End Function

    Public Sub SetIssueDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.IssueDateColumn)
    End Sub
	
	''' <summary>
	''' As with the IssueID string overload, the text goes through SetString instead of being
	''' wrapped, so a date given as a string is handled by the record and not stored as a string
	''' ColumnValue.
	''' </summary>
	Public Sub SetIssueDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.IssueDateColumn)
    End Sub

    Public Sub SetIssueDateFieldValue(ByVal val As DateTime)

        SetValue(New ColumnValue(val), TableUtils.IssueDateColumn)
    End Sub

#End Region

#Region "CloseDate"

    Public Function GetCloseDateValue() As ColumnValue
        Return GetValue(TableUtils.CloseDateColumn)
    End Function

    ''' <summary>
    ''' Same conversion and same value-type limit as GetIssueDateFieldValue, applied to the close
    ''' date column.
    ''' </summary>
    Public Function GetCloseDateFieldValue() As DateTime
        Return GetValue(TableUtils.CloseDateColumn).ToDateTime()
    End Function

    Public Sub SetCloseDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CloseDateColumn)
    End Sub
	
	Public Sub SetCloseDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.CloseDateColumn)
    End Sub

    Public Sub SetCloseDateFieldValue(ByVal val As DateTime)

        SetValue(New ColumnValue(val), TableUtils.CloseDateColumn)
    End Sub

#End Region

#Region "Severity"

    Public Function GetSeverityValue() As ColumnValue
        Return GetValue(TableUtils.SeverityColumn)
    End Function

    Public Function GetSeverityFieldValue() As String
        Return GetValue(TableUtils.SeverityColumn).ToString()
    End Function

    Public Sub SetSeverityFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.SeverityColumn)
    End Sub
	
	Public Sub SetSeverityFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.SeverityColumn)
    End Sub

#End Region

#Region "Status"

    Public Function GetStatusValue() As ColumnValue
        Return GetValue(TableUtils.StatusColumn)
    End Function

    Public Function GetStatusFieldValue() As String
        Return GetValue(TableUtils.StatusColumn).ToString()
    End Function

    Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.StatusColumn)
    End Sub
	
	Public Sub SetStatusFieldValue(ByVal val As String)

        SetValue(New ColumnValue(val), TableUtils.StatusColumn)
    End Sub

#End Region

#End Region

#Region "Convenience methods to get field names"

    ''' <summary>
    ''' Single shared IssuesView instance that supplies every column object used in this class and
    ''' the table passed to both constructors. Being Shared ReadOnly, it is assigned once for the
    ''' type and never replaced.
    ''' </summary>
    Public Shared ReadOnly TableUtils As IssuesView = IssuesView.Instance

#Region "IssueID"

    ''' <summary>
    ''' Reads exactly as GetIssueIDFieldValue does. On write, the Int32 is always wrapped in a
    ''' ColumnValue, so unlike SetIssueIDFieldValue(String) no text path is involved.
    ''' </summary>
    Public Property IssueID() As Int32
        Get
            Return GetValue(TableUtils.IssueIDColumn).ToInt32()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.IssueIDColumn)
        End Set
    End Property
	
#End Region

#Region "Category"

    ''' <summary>
    ''' The text properties read with ToString and write by wrapping the assigned string, matching
    ''' the Get/Set field-value pair for the same column.
    ''' </summary>
    Public Property Category() As String
        Get
            Return GetValue(TableUtils.CategoryColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.CategoryColumn)
        End Set
    End Property
	
#End Region

#Region "CustomerCode"

    Public Property CustomerCode() As String
        Get
            Return GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.CustomerCodeColumn)
        End Set
    End Property
	
#End Region

#Region "CustomerTitle"

    Public Property CustomerTitle() As String
        Get
            Return GetValue(TableUtils.CustomerTitleColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.CustomerTitleColumn)
        End Set
    End Property
	
#End Region

#Region "ProductCode"

    Public Property ProductCode() As String
        Get
            Return GetValue(TableUtils.ProductCodeColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.ProductCodeColumn)
        End Set
    End Property
	
#End Region

#Region "ProductName"

    Public Property ProductName() As String
        Get
            Return GetValue(TableUtils.ProductNameColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.ProductNameColumn)
        End Set
    End Property
	
#End Region

#Region "IssueTitle"

    Public Property IssueTitle() As String
        Get
            Return GetValue(TableUtils.IssueTitleColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.IssueTitleColumn)
        End Set
    End Property
	
#End Region

#Region "IssueDate"

    ''' <summary>
    ''' Reads and writes the same column as the IssueDate methods. The setter wraps the DateTime
    ''' just as SetIssueDateFieldValue(DateTime) does.
    ''' </summary>
    Public Property IssueDate() As DateTime
        Get
            Return GetValue(TableUtils.IssueDateColumn).ToDateTime()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.IssueDateColumn)
        End Set
    End Property
	
#End Region

#Region "CloseDate"

    Public Property CloseDate() As DateTime
        Get
            Return GetValue(TableUtils.CloseDateColumn).ToDateTime()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.CloseDateColumn)
        End Set
    End Property
	
#End Region

#Region "Severity"

    Public Property Severity() As String
        Get
            Return GetValue(TableUtils.SeverityColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.SeverityColumn)
        End Set
    End Property
	
#End Region

#Region "Status"

    Public Property Status() As String
        Get
            Return GetValue(TableUtils.StatusColumn).ToString()
        End Get
        Set
            Dim cVal As ColumnValue = New ColumnValue(value)

            SetValue(cVal, TableUtils.StatusColumn)
        End Set
    End Property
	
#End Region

#End Region
End Class
End Namespace

#End Region
