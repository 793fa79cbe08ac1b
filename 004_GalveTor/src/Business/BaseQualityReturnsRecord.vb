#Region " Imports "

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

Imports GalveTor.Business

#End Region ' Imports

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="QualityReturnsRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="QualityReturnsView"></see> class.
''' </remarks>
''' <seealso cref="QualityReturnsView"></seealso>
''' <seealso cref="QualityReturnsRecord"></seealso>

Public Class BaseQualityReturnsRecord
    Inherits KeylessRecord


#Region " Shared Declarations "

    ''' <summary>
    ''' Shadows hides the base class's TableUtils, so every accessor in this class resolves its
    ''' column through the QualityReturnsView type. That type is what exposes members such as
    ''' ReturnNoColumn and K1Column. The field is Shared and ReadOnly, so all records of this class
    ''' use the one view instance taken when the class is first used.
    ''' </summary>
    Public Shared Shadows ReadOnly TableUtils As QualityReturnsView = QualityReturnsView.Instance

#End Region

#Region " Constructor "


    ''' <summary>
    ''' Creates a new record.  NOTE: This method should not be used to retrieve an existing record.  To retreive
    '''  an existing record, use the methods on the corresponding RecordList class, such as <see cref="QualityReturnsView.GetRecord()"></see>
    '''  or <see cref="QualityReturnsView.GetRecordList()"></see> 
    ''' </summary>
    ''' <seealso cref="QualityReturnsView.NewRecord()"></seealso>
    Protected Sub New()
        ' Passing TableUtils to the base record ties it to the same view whose column members
        ' every accessor below uses. The constructor is Protected, so only subclasses can call it
        ' directly.
        MyBase.New(TableUtils)
    End Sub


    ''' <summary>
    ''' Creates a new record based on an existing one.
    ''' </summary>
    Protected Sub New(ByVal record As KeylessRecord)
        ' The existing record is handed to the base together with this class's view, so the new
        ' record resolves its columns through the same TableUtils as one built by the
        ' parameterless constructor.
        MyBase.new(record, TableUtils)
    End Sub

#End Region

#Region " Convenience methods to get/set values of fields "

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReturnNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetReturnNoValue() As ColumnValue
        ' Returns the ColumnValue itself rather than a converted form, for callers that need the
        ' value before any ToString conversion.
        Return Me.GetValue(TableUtils.ReturnNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReturnNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetReturnNoFieldValue() As String
        ' The text comes from ToString on the ColumnValue, so it matches what the ReturnNo
        ' property returns.
        Return Me.GetValue(TableUtils.ReturnNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetReturnNoFieldValue(ByVal val As ColumnValue)
        ' The given ColumnValue goes straight to SetValue, so a value already built elsewhere is
        ' stored without being wrapped again.
        Me.SetValue(val, TableUtils.ReturnNoColumn)
    End Sub
    Public Sub SetReturnNoFieldValue(ByVal val As String)
        ' The text is wrapped in a new ColumnValue, which is the same write the ReturnNo property
        ' performs.
        Me.SetValue(New ColumnValue(val), TableUtils.ReturnNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PartNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetPartNoValue() As ColumnValue
        ' Part numbers are handled as text throughout this class. Callers comparing them get
        ' string ordering, in which "10" sorts before "9".
        Return Me.GetValue(TableUtils.PartNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PartNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetPartNoFieldValue() As String
        Return Me.GetValue(TableUtils.PartNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetPartNoFieldValue(ByVal val As ColumnValue)
        ' The ColumnValue is passed to SetValue unchanged, unlike the String overload below, which
        ' builds a new ColumnValue from the text.
        Me.SetValue(val, TableUtils.PartNoColumn)
    End Sub
    Public Sub SetPartNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, the same write the PartNo property uses.
        Me.SetValue(New ColumnValue(val), TableUtils.PartNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CustomerSupplierCodeColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetCustomerSupplierCodeValue() As ColumnValue
        ' Returns the unconverted ColumnValue. GetCustomerSupplierCodeFieldValue gives its
        ' ToString form.
        Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CustomerSupplierCodeColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetCustomerSupplierCodeFieldValue() As String
        Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetCustomerSupplierCodeFieldValue(ByVal val As ColumnValue)
        ' The value is stored through SetValue as given, without a new ColumnValue being built.
        Me.SetValue(val, TableUtils.CustomerSupplierCodeColumn)
    End Sub
    Public Sub SetCustomerSupplierCodeFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, as the CustomerSupplierCode property does.
        Me.SetValue(New ColumnValue(val), TableUtils.CustomerSupplierCodeColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.SourceColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetSourceValue() As ColumnValue
        ' Returns the ColumnValue for the Source column without conversion.
        Return Me.GetValue(TableUtils.SourceColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.SourceColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetSourceFieldValue() As String
        Return Me.GetValue(TableUtils.SourceColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetSourceFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.SourceColumn)
    End Sub
    Public Sub SetSourceFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, the same write as the Source property.
        Me.SetValue(New ColumnValue(val), TableUtils.SourceColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReportNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetReportNoValue() As ColumnValue
        ' Report numbers are text in this class, so any numeric ordering is the caller's job.
        Return Me.GetValue(TableUtils.ReportNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReportNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetReportNoFieldValue() As String
        Return Me.GetValue(TableUtils.ReportNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetReportNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ReportNoColumn)
    End Sub
    Public Sub SetReportNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the ReportNo property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.ReportNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.OrderNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetOrderNoValue() As ColumnValue
        ' Order numbers are text in this class, so values such as "007" and "7" stay distinct
        ' strings.
        Return Me.GetValue(TableUtils.OrderNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.OrderNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetOrderNoFieldValue() As String
        Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetOrderNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.OrderNoColumn)
    End Sub
    Public Sub SetOrderNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the OrderNo property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.OrderNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReturnDateColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetReturnDateValue() As ColumnValue
        ' Returns the ColumnValue before the ToDateTime conversion used by
        ' GetReturnDateFieldValue.
        Return Me.GetValue(TableUtils.ReturnDateColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ReturnDateColumn).ToDateTime()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a DateTime object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetReturnDateFieldValue() As DateTime
        ' The value is read through ToDateTime, so callers get a DateTime even when it was set
        ' from text through SetString.
        Return Me.GetValue(TableUtils.ReturnDateColumn).ToDateTime()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetReturnDateFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ReturnDateColumn)
    End Sub
    Public Sub SetReturnDateFieldValue(ByVal val As String)
        ' A string for a date column goes to SetString with the column, so the text is not stored
        ' as a string ColumnValue the way the text columns store theirs.
        Me.SetString(val, TableUtils.ReturnDateColumn)
    End Sub
    Public Sub SetReturnDateFieldValue(ByVal val As DateTime)
        ' DateTime is a value type, so this overload can never pass a null. Calling it with
        ' Nothing stores DateTime.MinValue.
        Me.SetValue(New ColumnValue(val), TableUtils.ReturnDateColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.DepartmentNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetDepartmentNoValue() As ColumnValue
        ' The department number is typed as String here, not as a numeric column like Amount, so
        ' there are no numeric overloads for it.
        Return Me.GetValue(TableUtils.DepartmentNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.DepartmentNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetDepartmentNoFieldValue() As String
        Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.DepartmentNoColumn)
    End Sub
    Public Sub SetDepartmentNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the DepartmentNo property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.AmountColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetAmountValue() As ColumnValue
        Return Me.GetValue(TableUtils.AmountColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.AmountColumn).ToDouble()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a Double object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetAmountFieldValue() As Double
        Return Me.GetValue(TableUtils.AmountColumn).ToDouble()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetAmountFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.AmountColumn)
    End Sub
    Public Sub SetAmountFieldValue(ByVal val As String)
        ' Text for Amount goes to SetString with the column, the same path as the date and K
        ' columns, rather than into a string ColumnValue.
        Me.SetString(val, TableUtils.AmountColumn)
    End Sub
    Public Sub SetAmountFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
    End Sub
    Public Sub SetAmountFieldValue(ByVal val As Decimal)
        ' This overload keeps a Decimal argument as Decimal inside the ColumnValue. The Amount
        ' property below converts a Decimal to Double before storing it.
        Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
    End Sub
    Public Sub SetAmountFieldValue(ByVal val As Long)
        ' Integer and Short amounts bind to this Long overload, not to the Double or Decimal one.
        ' For example, SetAmountFieldValue(12) stores a Long 12.
        Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CARNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetCARNoValue() As ColumnValue
        ' Returns the ColumnValue for CARNo without conversion. The name is used as it stands.
        Return Me.GetValue(TableUtils.CARNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CARNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetCARNoFieldValue() As String
        Return Me.GetValue(TableUtils.CARNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetCARNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CARNoColumn)
    End Sub
    Public Sub SetCARNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the CARNo property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.CARNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CustomersPartCodeColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetCustomersPartCodeValue() As ColumnValue
        ' Returns the unconverted ColumnValue for the customer's part code, which is separate from
        ' PartNo.
        Return Me.GetValue(TableUtils.CustomersPartCodeColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.CustomersPartCodeColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetCustomersPartCodeFieldValue() As String
        Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetCustomersPartCodeFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CustomersPartCodeColumn)
    End Sub
    Public Sub SetCustomersPartCodeFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the CustomersPartCode property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PartNameColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetPartNameValue() As ColumnValue
        ' Returns the unconverted ColumnValue for the part name.
        Return Me.GetValue(TableUtils.PartNameColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PartNameColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetPartNameFieldValue() As String
        Return Me.GetValue(TableUtils.PartNameColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetPartNameFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.PartNameColumn)
    End Sub
    Public Sub SetPartNameFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the PartName property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.PartNameColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.UnitColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetUnitValue() As ColumnValue
        ' Unit is a text column, so this returns its ColumnValue with no numeric conversion.
        Return Me.GetValue(TableUtils.UnitColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.UnitColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetUnitFieldValue() As String
        Return Me.GetValue(TableUtils.UnitColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetUnitFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.UnitColumn)
    End Sub
    Public Sub SetUnitFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the Unit property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.UnitColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.BusinessTitleColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetBusinessTitleValue() As ColumnValue
        ' Returns the unconverted ColumnValue for the business title.
        Return Me.GetValue(TableUtils.BusinessTitleColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.BusinessTitleColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetBusinessTitleFieldValue() As String
        Return Me.GetValue(TableUtils.BusinessTitleColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetBusinessTitleFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.BusinessTitleColumn)
    End Sub
    Public Sub SetBusinessTitleFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the BusinessTitle property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.BusinessTitleColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.DepartmentNameColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetDepartmentNameValue() As ColumnValue
        ' The department name is stored separately from DepartmentNo. Neither setter changes the
        ' other column.
        Return Me.GetValue(TableUtils.DepartmentNameColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.DepartmentNameColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetDepartmentNameFieldValue() As String
        Return Me.GetValue(TableUtils.DepartmentNameColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetDepartmentNameFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.DepartmentNameColumn)
    End Sub
    Public Sub SetDepartmentNameFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the DepartmentName property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.EntryNoColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetEntryNoValue() As ColumnValue
        ' The entry number is text in this class, so it has only String and ColumnValue setters.
        Return Me.GetValue(TableUtils.EntryNoColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.EntryNoColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetEntryNoFieldValue() As String
        Return Me.GetValue(TableUtils.EntryNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetEntryNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.EntryNoColumn)
    End Sub
    Public Sub SetEntryNoFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the EntryNo property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.EntryNoColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ArrivingDateColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetArrivingDateValue() As ColumnValue
        ' Returns the ColumnValue before the ToDateTime conversion used by
        ' GetArrivingDateFieldValue.
        Return Me.GetValue(TableUtils.ArrivingDateColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ArrivingDateColumn).ToDateTime()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a DateTime object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetArrivingDateFieldValue() As DateTime
        ' The value is read through ToDateTime, the same conversion used by the ArrivingDate
        ' property, so both always return the same value.
        Return Me.GetValue(TableUtils.ArrivingDateColumn).ToDateTime()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetArrivingDateFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ArrivingDateColumn)
    End Sub
    Public Sub SetArrivingDateFieldValue(ByVal val As String)
        ' As with ReturnDate, date text is handed to SetString with the column instead of being
        ' wrapped in a string ColumnValue.
        Me.SetString(val, TableUtils.ArrivingDateColumn)
    End Sub
    Public Sub SetArrivingDateFieldValue(ByVal val As DateTime)
        ' Passing Nothing here stores DateTime.MinValue, because the parameter is a value type.
        ' Only the ColumnValue overload can carry anything else.
        Me.SetValue(New ColumnValue(val), TableUtils.ArrivingDateColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ResultColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetResultValue() As ColumnValue
        ' Result is a text column, so this returns its ColumnValue without conversion.
        Return Me.GetValue(TableUtils.ResultColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.ResultColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetResultFieldValue() As String
        Return Me.GetValue(TableUtils.ResultColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetResultFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ResultColumn)
    End Sub
    Public Sub SetResultFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the Result property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.ResultColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.InspectedByColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetInspectedByValue() As ColumnValue
        ' Returns the unconverted ColumnValue for InspectedBy.
        Return Me.GetValue(TableUtils.InspectedByColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.InspectedByColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetInspectedByFieldValue() As String
        Return Me.GetValue(TableUtils.InspectedByColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetInspectedByFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.InspectedByColumn)
    End Sub
    Public Sub SetInspectedByFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the InspectedBy property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.InspectedByColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.LotNumberColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetLotNumberValue() As ColumnValue
        ' The lot number is text here, so any leading zeros in a value passed in stay part of the
        ' string.
        Return Me.GetValue(TableUtils.LotNumberColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.LotNumberColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetLotNumberFieldValue() As String
        Return Me.GetValue(TableUtils.LotNumberColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetLotNumberFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.LotNumberColumn)
    End Sub
    Public Sub SetLotNumberFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the LotNumber property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.LotNumberColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K1Column) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetK1Value() As ColumnValue
        ' Returns the ColumnValue before any ToInt16 narrowing, so a stored value outside Short
        ' range can still be read here.
        Return Me.GetValue(TableUtils.K1Column)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K1Column).ToInt16()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a short object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetK1FieldValue() As Short
        ' ToInt16 narrows the stored value to Short, so only values from -32768 to 32767 can come
        ' back as stored. The setters below accept Double, Decimal and Long, which can carry
        ' values this getter cannot return unchanged, such as 40000 or 2.5.
        Return Me.GetValue(TableUtils.K1Column).ToInt16()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetK1FieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.K1Column)
    End Sub
    Public Sub SetK1FieldValue(ByVal val As String)
        ' Text for a numeric column goes to SetString with the column, not into a new string
        ' ColumnValue as the text columns do. The date and Amount columns take their text the same
        ' way, so keep the two paths apart when adding overloads.
        Me.SetString(val, TableUtils.K1Column)
    End Sub
    Public Sub SetK1FieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
    End Sub
    Public Sub SetK1FieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
    End Sub
    Public Sub SetK1FieldValue(ByVal val As Long)
        ' An Integer or Short argument binds to this Long overload, because Long is the most
        ' specific widening target among Long, Decimal and Double. A literal such as 5 therefore
        ' lands here, not in the Double overload.
        Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K2Column) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetK2Value() As ColumnValue
        ' Returns the ColumnValue before the ToInt16 narrowing that GetK2FieldValue and the K2
        ' property apply.
        Return Me.GetValue(TableUtils.K2Column)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K2Column).ToInt16()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a short object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetK2FieldValue() As Short
        ' Like K1, this reads through ToInt16, so a value set through the Double, Decimal or Long
        ' overloads comes back as stored only if it is a whole number from -32768 to 32767.
        Return Me.GetValue(TableUtils.K2Column).ToInt16()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetK2FieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.K2Column)
    End Sub
    Public Sub SetK2FieldValue(ByVal val As String)
        ' Like SetK1FieldValue(String), the text goes to SetString with the column rather than
        ' being wrapped as a string ColumnValue.
        Me.SetString(val, TableUtils.K2Column)
    End Sub
    Public Sub SetK2FieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
    End Sub
    Public Sub SetK2FieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
    End Sub
    Public Sub SetK2FieldValue(ByVal val As Long)
        ' As with K1, Integer and Short arguments bind here, ahead of the Decimal and Double
        ' overloads.
        Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K3Column) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetK3Value() As ColumnValue
        ' Returns the ColumnValue before the ToInt16 narrowing that GetK3FieldValue and the K3
        ' property apply.
        Return Me.GetValue(TableUtils.K3Column)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.K3Column).ToInt16()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a short object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetK3FieldValue() As Short
        ' Like K1 and K2, this reads through ToInt16, so only whole values from -32768 to 32767
        ' survive a round trip through the wider setters below.
        Return Me.GetValue(TableUtils.K3Column).ToInt16()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetK3FieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.K3Column)
    End Sub
    Public Sub SetK3FieldValue(ByVal val As String)
        ' Like the other K columns, text input goes through SetString rather than into a new
        ' string ColumnValue.
        Me.SetString(val, TableUtils.K3Column)
    End Sub
    Public Sub SetK3FieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
    End Sub
    Public Sub SetK3FieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
    End Sub
    Public Sub SetK3FieldValue(ByVal val As Long)
        ' As with K1 and K2, Integer and Short arguments bind to this Long overload.
        Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.InspectionPlanColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetInspectionPlanValue() As ColumnValue
        ' Returns the unconverted ColumnValue for the inspection plan.
        Return Me.GetValue(TableUtils.InspectionPlanColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.InspectionPlanColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetInspectionPlanFieldValue() As String
        Return Me.GetValue(TableUtils.InspectionPlanColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetInspectionPlanFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.InspectionPlanColumn)
    End Sub
    Public Sub SetInspectionPlanFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the InspectionPlan property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.InspectionPlanColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PriorityColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetPriorityValue() As ColumnValue
        ' Priority is a text column in this class, so "10" sorts before "2" if callers order by
        ' it.
        Return Me.GetValue(TableUtils.PriorityColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.PriorityColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetPriorityFieldValue() As String
        Return Me.GetValue(TableUtils.PriorityColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetPriorityFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.PriorityColumn)
    End Sub
    Public Sub SetPriorityFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the Priority property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.TypeColumn) 
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a ColumnValue object</returns>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Function GetTypeValue() As ColumnValue
        ' Returns the unconverted ColumnValue for the Type column.
        Return Me.GetValue(TableUtils.TypeColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(QualityReturnsView.TypeColumn).ToString()
    ''' </summary>
    ''' <returns>The value of the associated field expressed as a string</returns>
    ''' <remarks>Note that this string representation does not undergo any formatting and should generally not 
    ''' be shown to users.</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>
    Public Function GetTypeFieldValue() As String
        Return Me.GetValue(TableUtils.TypeColumn).ToString()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  
    '''  It can be used in almost all cases instead of <see cref="BaseClasses.Data.BaseRecord.SetValue()"></see> 
    ''' </summary>
    ''' <param name="val">The new value of the field expressed as a simple Object.</param>
    ''' <remarks>This method will convert the given object to the appropriate database representation (if possible).</remarks>
    ''' <seealso cref="Field"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseRecord.GetValue()"></seealso>

    Public Sub SetTypeFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.TypeColumn)
    End Sub
    Public Sub SetTypeFieldValue(ByVal val As String)
        ' Text is wrapped in a new ColumnValue, matching the Type property setter.
        Me.SetValue(New ColumnValue(val), TableUtils.TypeColumn)
    End Sub

#End Region

#Region " Convenience methods to get field names "

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.ReturnNoColumn).ToString()
    ''' </summary>
    Public Property ReturnNo() As String
        Get
            ' Same conversion as GetReturnNoFieldValue. The property and the method can be used
            ' interchangeably.
            Return Me.GetValue(TableUtils.ReturnNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Writes exactly as SetReturnNoFieldValue(String) does, so either path leaves the
            ' record in the same state.
            Me.SetValue(New ColumnValue(Value), TableUtils.ReturnNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.PartNoColumn).ToString()
    ''' </summary>
    Public Property PartNo() As String
        Get
            Return Me.GetValue(TableUtils.PartNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Matches SetPartNoFieldValue(String), so the property and the method store the same
            ' value.
            Me.SetValue(New ColumnValue(Value), TableUtils.PartNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.CustomerSupplierCodeColumn).ToString()
    ''' </summary>
    Public Property CustomerSupplierCode() As String
        Get
            Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.CustomerSupplierCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.SourceColumn).ToString()
    ''' </summary>
    Public Property Source() As String
        Get
            Return Me.GetValue(TableUtils.SourceColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.SourceColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.ReportNoColumn).ToString()
    ''' </summary>
    Public Property ReportNo() As String
        Get
            Return Me.GetValue(TableUtils.ReportNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.ReportNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.OrderNoColumn).ToString()
    ''' </summary>
    Public Property OrderNo() As String
        Get
            Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.OrderNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.ReturnDateColumn).ToDateTime()
    ''' </summary>
    Public Property ReturnDate() As DateTime
        Get
            ' Uses the same conversion as GetReturnDateFieldValue, so the property and the method
            ' agree.
            Return Me.GetValue(TableUtils.ReturnDateColumn).ToDateTime()
        End Get
        Set(ByVal Value As DateTime)
            ' Assigning Nothing to ReturnDate passes DateTime.MinValue, not an empty value,
            ' because the setter takes a DateTime.
            Me.SetValue(New ColumnValue(Value), TableUtils.ReturnDateColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.DepartmentNoColumn).ToString()
    ''' </summary>
    Public Property DepartmentNo() As String
        Get
            Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.DepartmentNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.AmountColumn).ToDouble()
    ''' </summary>
    Public Property Amount() As Double
        Get
            ' Reads the same conversion as GetAmountFieldValue, so the property and the method
            ' always agree on the returned Double.
            Return Me.GetValue(TableUtils.AmountColumn).ToDouble()
        End Get
        Set(ByVal Value As Double)
            ' The setter is typed Double, and Decimal to Double is a widening conversion in Visual
            ' Basic. A Decimal assigned here is therefore converted before storage, unlike
            ' SetAmountFieldValue(Decimal). Assigning Nothing stores 0.
            Me.SetValue(New ColumnValue(Value), TableUtils.AmountColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.CARNoColumn).ToString()
    ''' </summary>
    Public Property CARNo() As String
        Get
            Return Me.GetValue(TableUtils.CARNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.CARNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.CustomersPartCodeColumn).ToString()
    ''' </summary>
    Public Property CustomersPartCode() As String
        Get
            Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.CustomersPartCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.PartNameColumn).ToString()
    ''' </summary>
    Public Property PartName() As String
        Get
            Return Me.GetValue(TableUtils.PartNameColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.PartNameColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.UnitColumn).ToString()
    ''' </summary>
    Public Property Unit() As String
        Get
            Return Me.GetValue(TableUtils.UnitColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.UnitColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.BusinessTitleColumn).ToString()
    ''' </summary>
    Public Property BusinessTitle() As String
        Get
            Return Me.GetValue(TableUtils.BusinessTitleColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.BusinessTitleColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.DepartmentNameColumn).ToString()
    ''' </summary>
    Public Property DepartmentName() As String
        Get
            Return Me.GetValue(TableUtils.DepartmentNameColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.DepartmentNameColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.EntryNoColumn).ToString()
    ''' </summary>
    Public Property EntryNo() As String
        Get
            Return Me.GetValue(TableUtils.EntryNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.EntryNoColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.ArrivingDateColumn).ToDateTime()
    ''' </summary>
    Public Property ArrivingDate() As DateTime
        Get
            ' Uses the same conversion as GetArrivingDateFieldValue.
            Return Me.GetValue(TableUtils.ArrivingDateColumn).ToDateTime()
        End Get
        Set(ByVal Value As DateTime)
            ' Assigning Nothing passes DateTime.MinValue, as with ReturnDate. The ColumnValue
            ' overload of SetArrivingDateFieldValue is the only setter here not bound to a
            ' DateTime or text value.
            Me.SetValue(New ColumnValue(Value), TableUtils.ArrivingDateColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.ResultColumn).ToString()
    ''' </summary>
    Public Property Result() As String
        Get
            Return Me.GetValue(TableUtils.ResultColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.ResultColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.InspectedByColumn).ToString()
    ''' </summary>
    Public Property InspectedBy() As String
        Get
            Return Me.GetValue(TableUtils.InspectedByColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.InspectedByColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.LotNumberColumn).ToString()
    ''' </summary>
    Public Property LotNumber() As String
        Get
            Return Me.GetValue(TableUtils.LotNumberColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.LotNumberColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.K1Column).ToInt16()
    ''' </summary>
    Public Property K1() As Short
        Get
            Return Me.GetValue(TableUtils.K1Column).ToInt16()
        End Get
        Set(ByVal Value As Short)
            ' The property takes only Short, so it cannot receive a value outside -32768 to 32767.
            ' A caller holding a Long must narrow it first, while SetK1FieldValue(Long) accepts
            ' the wider value without narrowing.
            Me.SetValue(New ColumnValue(Value), TableUtils.K1Column)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.K2Column).ToInt16()
    ''' </summary>
    Public Property K2() As Short
        Get
            Return Me.GetValue(TableUtils.K2Column).ToInt16()
        End Get
        Set(ByVal Value As Short)
            ' Unlike SetK2FieldValue, this setter is typed Short, so any narrowing from a wider
            ' number happens in the caller before the value reaches the record.
            Me.SetValue(New ColumnValue(Value), TableUtils.K2Column)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.K3Column).ToInt16()
    ''' </summary>
    Public Property K3() As Short
        Get
            Return Me.GetValue(TableUtils.K3Column).ToInt16()
        End Get
        Set(ByVal Value As Short)
            ' The Short parameter keeps K3 within the range its getter returns. Assigning Nothing
            ' passes 0, because Short is a value type.
            Me.SetValue(New ColumnValue(Value), TableUtils.K3Column)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.InspectionPlanColumn).ToString()
    ''' </summary>
    Public Property InspectionPlan() As String
        Get
            Return Me.GetValue(TableUtils.InspectionPlanColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.InspectionPlanColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.PriorityColumn).ToString()
    ''' </summary>
    Public Property Priority() As String
        Get
            Return Me.GetValue(TableUtils.PriorityColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New ColumnValue(Value), TableUtils.PriorityColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.  It is
    '''  the equivalent of GetValue(TableUtils.TypeColumn).ToString()
    ''' </summary>
    Public Property Type() As String
        Get
            ' The property is named Type as the column is. It reads the same value as
            ' GetTypeFieldValue.
            Return Me.GetValue(TableUtils.TypeColumn).ToString()
        End Get
        Set(ByVal Value As String)
            ' Writes the same way as SetTypeFieldValue(String).
            Me.SetValue(New ColumnValue(Value), TableUtils.TypeColumn)
        End Set
    End Property

#End Region

End Class
End Namespace
