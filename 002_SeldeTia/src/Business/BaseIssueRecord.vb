' Gives typed getters and setters for each Issue column over the value store inherited from
' PrimaryKeyRecord. Every accessor finds its column object through the shared TableUtils field, so
' all reads and writes use the column definitions of IssueTable.Instance. Each column has up to
' three kinds of member. A Get...Value method returns the raw ColumnValue, and a Get...FieldValue
' method converts it to a .NET type. Set...FieldValue overloads write the column, and a matching
' property repeats the FieldValue conversion. String inputs for date and numeric columns go
' through the inherited SetString, while every other input is wrapped in a new ColumnValue before
' SetValue. Both constructors are Protected, so instances come only from derived classes such as
' IssueRecord.
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports System
Imports BaseClasses.Data


Namespace Business

#Region "BaseIssueRecord Class"

  ' The BaseIssueRecord class represents a single row of the Issue table.       
  Public Class BaseIssueRecord
      Inherits PrimaryKeyRecord

    ' The TableUtils property gets a reference to the table class that manages this 
    ' record's data. This property should be used when calling any static methods on 
    ' your table class.
    Public Shared Shadows ReadOnly TableUtils As IssueTable = IssueTable.Instance

#Region " Constructors "

    ''' <summary>
    ''' Hands the shared IssueTable instance to PrimaryKeyRecord so the new record is bound to the
    ''' Issue table's columns. IssueRecord declares no constructor, so its implicit one calls this
    ''' overload.
    ''' </summary>
    Protected Sub New()
      MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds this record from an existing PrimaryKeyRecord together with the Issue table. The base
    ''' constructor decides what is taken over from the passed record.
    ''' </summary>
    Protected Sub New(ByVal [record] As PrimaryKeyRecord)
      MyBase.New([record], TableUtils)
    End Sub

#End Region
    
#Region " Data Access "

#Region " Column Access "

      #Region "IssueID"

      ''' <summary>
      ''' Returns the ColumnValue as stored, without conversion, so callers can examine the wrapper
      ''' before choosing a type.
      ''' </summary>
      Public Function GetIssueIDValue() As ColumnValue
        Return Me.GetValue(TableUtils.IssueIDColumn)
      End Function

      ''' <summary>
      ''' Converts the key with ToInt32. IssueID has no Set method and no property setter here, so
      ''' the key is never written through this class.
      ''' </summary>
      Public Function GetIssueIDFieldValue() As Integer
        Return Me.GetValue(TableUtils.IssueIDColumn).ToInt32()
      End Function
      #End Region


      #Region "CustomerCode"

      ''' <summary>
      ''' CustomerCode, like the other text columns, offers the raw wrapper and a String conversion
      ''' through ToString.
      ''' </summary>
      Public Function GetCustomerCodeValue() As ColumnValue
        Return Me.GetValue(TableUtils.CustomerCodeColumn)
      End Function

      Public Function GetCustomerCodeFieldValue() As String
        Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
      End Function

      ''' <summary>
      ''' Passes the caller's ColumnValue straight to SetValue, so a wrapper built elsewhere is
      ''' stored as given.
      ''' </summary>
      Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CustomerCodeColumn)
      End Sub

      ''' <summary>
      ''' Wraps the String in a new ColumnValue before storing it. Both getters above then read the
      ''' same column back.
      ''' </summary>
      Public Sub SetCustomerCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
      End Sub

      #End Region


      #Region "IssueTitle"

      Public Function GetIssueTitleValue() As ColumnValue
        Return Me.GetValue(TableUtils.IssueTitleColumn)
      End Function

      Public Function GetIssueTitleFieldValue() As String
        Return Me.GetValue(TableUtils.IssueTitleColumn).ToString()
      End Function

      Public Sub SetIssueTitleFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.IssueTitleColumn)
      End Sub

      Public Sub SetIssueTitleFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.IssueTitleColumn)
      End Sub

      #End Region


      #Region "IssueDate"

      ''' <summary>
      ''' IssueDate is the first non-text column. Its getter converts with ToDateTime, and its
      ''' setters accept a ColumnValue, a String or a DateTime.
      ''' </summary>
      Public Function GetIssueDateValue() As ColumnValue
        Return Me.GetValue(TableUtils.IssueDateColumn)
      End Function

      ''' <summary>
      ''' Returns the DateTime that ToDateTime produces from the stored wrapper. How an empty column
      ''' converts is decided by ColumnValue.
      ''' </summary>
      Public Function GetIssueDateFieldValue() As DateTime
        Return Me.GetValue(TableUtils.IssueDateColumn).ToDateTime()
      End Function

      Public Sub SetIssueDateFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.IssueDateColumn)
      End Sub

      ''' <summary>
      ''' Unlike the String setters of text columns, this one hands the text to the inherited
      ''' SetString instead of wrapping it, leaving any conversion to the base record.
      ''' </summary>
      Public Sub SetIssueDateFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.IssueDateColumn)
      End Sub

      ''' <summary>
      ''' A DateTime is wrapped directly, so no text conversion is involved on this path.
      ''' </summary>
      Public Sub SetIssueDateFieldValue(ByVal val As DateTime)
        Me.SetValue(New ColumnValue(val), TableUtils.IssueDateColumn)
      End Sub

      #End Region


      #Region "Problem"

      ''' <summary>
      ''' Problem follows the plain text-column pattern of two getters and two setters.
      ''' </summary>
      Public Function GetProblemValue() As ColumnValue
        Return Me.GetValue(TableUtils.ProblemColumn)
      End Function

      Public Function GetProblemFieldValue() As String
        Return Me.GetValue(TableUtils.ProblemColumn).ToString()
      End Function

      Public Sub SetProblemFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ProblemColumn)
      End Sub

      Public Sub SetProblemFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.ProblemColumn)
      End Sub

      #End Region


      #Region "CustomerContact"

      Public Function GetCustomerContactValue() As ColumnValue
        Return Me.GetValue(TableUtils.CustomerContactColumn)
      End Function

      Public Function GetCustomerContactFieldValue() As String
        Return Me.GetValue(TableUtils.CustomerContactColumn).ToString()
      End Function

      Public Sub SetCustomerContactFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CustomerContactColumn)
      End Sub

      Public Sub SetCustomerContactFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.CustomerContactColumn)
      End Sub

      #End Region


      #Region "SupportRepresentative"

      Public Function GetSupportRepresentativeValue() As ColumnValue
        Return Me.GetValue(TableUtils.SupportRepresentativeColumn)
      End Function

      Public Function GetSupportRepresentativeFieldValue() As String
        Return Me.GetValue(TableUtils.SupportRepresentativeColumn).ToString()
      End Function

      Public Sub SetSupportRepresentativeFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.SupportRepresentativeColumn)
      End Sub

      Public Sub SetSupportRepresentativeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.SupportRepresentativeColumn)
      End Sub

      #End Region


      #Region "CategoryID"

      ''' <summary>
      ''' CategoryID is read as an Integer but written through ColumnValue, String, Double, Decimal
      ''' and Long overloads.
      ''' </summary>
      Public Function GetCategoryIDValue() As ColumnValue
        Return Me.GetValue(TableUtils.CategoryIDColumn)
      End Function

      ''' <summary>
      ''' Reads the column through ToInt32, whichever setter overload stored it.
      ''' </summary>
      Public Function GetCategoryIDFieldValue() As Integer
        Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
      End Function

      Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CategoryIDColumn)
      End Sub

      ''' <summary>
      ''' String input goes through SetString, the same route the date columns use.
      ''' </summary>
      Public Sub SetCategoryIDFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.CategoryIDColumn)
      End Sub

      ''' <summary>
      ''' There is no Integer overload. An Integer argument such as SetCategoryIDFieldValue(5)
      ''' widens, and VB picks the Long overload as the narrowest widening target. A Single argument
      ''' widens only to Double and lands here.
      ''' </summary>
      Public Sub SetCategoryIDFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
      End Sub

      ''' <summary>
      ''' Decimal values are wrapped as Decimal. Whether this overload or the Double one runs
      ''' depends on the argument's static type.
      ''' </summary>
      Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
      End Sub

      ''' <summary>
      ''' VB also picks this overload for Byte, Short and Integer arguments, since Long is the
      ''' narrowest type they widen to among Long, Decimal and Double.
      ''' </summary>
      Public Sub SetCategoryIDFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
      End Sub

      #End Region


      #Region "ProductCode"

      ''' <summary>
      ''' ProductCode, SerialNo and ProjectDocNo below are plain text columns with the same four
      ''' members each.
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

      Public Sub SetProductCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
      End Sub

      #End Region


      #Region "SerialNo"

      Public Function GetSerialNoValue() As ColumnValue
        Return Me.GetValue(TableUtils.SerialNoColumn)
      End Function

      Public Function GetSerialNoFieldValue() As String
        Return Me.GetValue(TableUtils.SerialNoColumn).ToString()
      End Function

      Public Sub SetSerialNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.SerialNoColumn)
      End Sub

      Public Sub SetSerialNoFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.SerialNoColumn)
      End Sub

      #End Region


      #Region "ProjectDocNo"

      Public Function GetProjectDocNoValue() As ColumnValue
        Return Me.GetValue(TableUtils.ProjectDocNoColumn)
      End Function

      Public Function GetProjectDocNoFieldValue() As String
        Return Me.GetValue(TableUtils.ProjectDocNoColumn).ToString()
      End Function

      Public Sub SetProjectDocNoFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ProjectDocNoColumn)
      End Sub

      Public Sub SetProjectDocNoFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.ProjectDocNoColumn)
      End Sub

      #End Region


      #Region "Resolution"

      ''' <summary>
      ''' Resolution is text, read with ToString like the other string columns.
      ''' </summary>
      Public Function GetResolutionValue() As ColumnValue
        Return Me.GetValue(TableUtils.ResolutionColumn)
      End Function

      Public Function GetResolutionFieldValue() As String
        Return Me.GetValue(TableUtils.ResolutionColumn).ToString()
      End Function

      Public Sub SetResolutionFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ResolutionColumn)
      End Sub

      Public Sub SetResolutionFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.ResolutionColumn)
      End Sub

      #End Region


      #Region "CloseDate"

      ''' <summary>
      ''' CloseDate repeats the IssueDate arrangement: ToDateTime on read, and ColumnValue, String
      ''' or DateTime on write.
      ''' </summary>
      Public Function GetCloseDateValue() As ColumnValue
        Return Me.GetValue(TableUtils.CloseDateColumn)
      End Function

      Public Function GetCloseDateFieldValue() As DateTime
        Return Me.GetValue(TableUtils.CloseDateColumn).ToDateTime()
      End Function

      Public Sub SetCloseDateFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.CloseDateColumn)
      End Sub

      Public Sub SetCloseDateFieldValue(ByVal val As String)
        ' String input is passed to SetString rather than wrapped, as for IssueDate.
        Me.SetString(val, TableUtils.CloseDateColumn)
      End Sub

      Public Sub SetCloseDateFieldValue(ByVal val As DateTime)
        Me.SetValue(New ColumnValue(val), TableUtils.CloseDateColumn)
      End Sub

      #End Region


      #Region "Satisfaction"

      ''' <summary>
      ''' Satisfaction is read as a 16-bit Short through ToInt16.
      ''' </summary>
      Public Function GetSatisfactionValue() As ColumnValue
        Return Me.GetValue(TableUtils.SatisfactionColumn)
      End Function

      ''' <summary>
      ''' Converts with ToInt16, so the getter returns Short even when the column was set through
      ''' the Long, Double or Decimal overload.
      ''' </summary>
      Public Function GetSatisfactionFieldValue() As Short
        Return Me.GetValue(TableUtils.SatisfactionColumn).ToInt16()
      End Function

      Public Sub SetSatisfactionFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.SatisfactionColumn)
      End Sub

      ''' <summary>
      ''' String input goes to SetString, like the other non-text columns.
      ''' </summary>
      Public Sub SetSatisfactionFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.SatisfactionColumn)
      End Sub

      Public Sub SetSatisfactionFieldValue(ByVal val As Double)
        Me.SetValue(New ColumnValue(val), TableUtils.SatisfactionColumn)
      End Sub

      Public Sub SetSatisfactionFieldValue(ByVal val As Decimal)
        Me.SetValue(New ColumnValue(val), TableUtils.SatisfactionColumn)
      End Sub

      ''' <summary>
      ''' There is no Short overload. A Short argument widens to Long, the narrowest of Long,
      ''' Decimal and Double, and lands here.
      ''' </summary>
      Public Sub SetSatisfactionFieldValue(ByVal val As Long)
        Me.SetValue(New ColumnValue(val), TableUtils.SatisfactionColumn)
      End Sub

      #End Region


      #Region "Severity"

      ''' <summary>
      ''' Severity and Status are kept as plain text, and nothing here limits them to a fixed set of
      ''' values.
      ''' </summary>
      Public Function GetSeverityValue() As ColumnValue
        Return Me.GetValue(TableUtils.SeverityColumn)
      End Function

      Public Function GetSeverityFieldValue() As String
        Return Me.GetValue(TableUtils.SeverityColumn).ToString()
      End Function

      Public Sub SetSeverityFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.SeverityColumn)
      End Sub

      Public Sub SetSeverityFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.SeverityColumn)
      End Sub

      #End Region


      #Region "Status"

      Public Function GetStatusValue() As ColumnValue
        Return Me.GetValue(TableUtils.StatusColumn)
      End Function

      Public Function GetStatusFieldValue() As String
        Return Me.GetValue(TableUtils.StatusColumn).ToString()
      End Function

      Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.StatusColumn)
      End Sub

      Public Sub SetStatusFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
      End Sub

      #End Region

#End Region
    
#Region " Convenience methods to get/set values of fields "

    ''' <summary>
    ''' Read-only because this class gives the key no setter. The getter does the same ToInt32
    ''' conversion as GetIssueIDFieldValue.
    ''' </summary>
    Public ReadOnly Property IssueID() As Integer
        Get
          Return Me.GetValue(TableUtils.IssueIDColumn).ToInt32()
        End Get
    End Property


    ''' <summary>
    ''' Each property below pairs the FieldValue getter's conversion with a setter that wraps the
    ''' value in a new ColumnValue. Assigning a property therefore stores the column the same way as
    ''' the matching typed Set method.
    ''' </summary>
    Public Property CustomerCode() As String
        Get
          Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
        End Set
    End Property


    Public Property IssueTitle() As String
        Get
          Return Me.GetValue(TableUtils.IssueTitleColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.IssueTitleColumn)
        End Set
    End Property


    ''' <summary>
    ''' Accepts only a DateTime. Text has to go through SetIssueDateFieldValue(String) to reach
    ''' SetString.
    ''' </summary>
    Public Property IssueDate() As DateTime
        Get
          Return Me.GetValue(TableUtils.IssueDateColumn).ToDateTime()
        End Get
        Set(ByVal val As DateTime)
          Me.SetValue(New ColumnValue(val), TableUtils.IssueDateColumn)
        End Set
    End Property


    Public Property Problem() As String
        Get
          Return Me.GetValue(TableUtils.ProblemColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.ProblemColumn)
        End Set
    End Property


    Public Property CustomerContact() As String
        Get
          Return Me.GetValue(TableUtils.CustomerContactColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.CustomerContactColumn)
        End Set
    End Property


    Public Property SupportRepresentative() As String
        Get
          Return Me.GetValue(TableUtils.SupportRepresentativeColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.SupportRepresentativeColumn)
        End Set
    End Property


    ''' <summary>
    ''' The setter takes an Integer and wraps it as is, so it bypasses the Long overload that
    ''' SetCategoryIDFieldValue would pick for the same value.
    ''' </summary>
    Public Property CategoryID() As Integer
        Get
          Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
        End Get
        Set(ByVal val As Integer)
          Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
        End Set
    End Property


    Public Property ProductCode() As String
        Get
          Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
        End Set
    End Property


    Public Property SerialNo() As String
        Get
          Return Me.GetValue(TableUtils.SerialNoColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.SerialNoColumn)
        End Set
    End Property


    Public Property ProjectDocNo() As String
        Get
          Return Me.GetValue(TableUtils.ProjectDocNoColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.ProjectDocNoColumn)
        End Set
    End Property


    Public Property Resolution() As String
        Get
          Return Me.GetValue(TableUtils.ResolutionColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.ResolutionColumn)
        End Set
    End Property


    ''' <summary>
    ''' As with IssueDate, assignment accepts only a DateTime, and text goes through
    ''' SetCloseDateFieldValue(String).
    ''' </summary>
    Public Property CloseDate() As DateTime
        Get
          Return Me.GetValue(TableUtils.CloseDateColumn).ToDateTime()
        End Get
        Set(ByVal val As DateTime)
          Me.SetValue(New ColumnValue(val), TableUtils.CloseDateColumn)
        End Set
    End Property


    ''' <summary>
    ''' The setter wraps a Short directly, whereas SetSatisfactionFieldValue with a Short argument
    ''' goes through the Long overload.
    ''' </summary>
    Public Property Satisfaction() As Short
        Get
          Return Me.GetValue(TableUtils.SatisfactionColumn).ToInt16()
        End Get
        Set(ByVal val As Short)
          Me.SetValue(New ColumnValue(val), TableUtils.SatisfactionColumn)
        End Set
    End Property


    Public Property Severity() As String
        Get
          Return Me.GetValue(TableUtils.SeverityColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.SeverityColumn)
        End Set
    End Property


    ''' <summary>
    ''' Status is the last column. Like Severity, it takes any string through a new ColumnValue.
    ''' </summary>
    Public Property Status() As String
        Get
          Return Me.GetValue(TableUtils.StatusColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.StatusColumn)
        End Set
    End Property

#End Region

#End Region

  End Class

#End Region

End Namespace
