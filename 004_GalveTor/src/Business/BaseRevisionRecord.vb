Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business

' *** Generated File *** 

''' <summary>
''' The generated superclass for the <see cref="RevisionRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="RevisionTable"></see> class.
''' </remarks>
''' <seealso cref="RevisionTable"></seealso>
''' <seealso cref="RevisionRecord"></seealso>

Public Class BaseRevisionRecord
    Inherits PrimaryKeyRecord


#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' The protected constructor hands the shared RevisionTable object to the base record, binding
    ''' it to this table's columns. VB runs shared field initializers before the first instance is
    ''' built, so TableUtils is already assigned when it is passed here.
    ''' </summary>
    Protected Sub New()
            MyBase.New(TableUtils)
        End Sub
    ''' <summary>
    ''' Takes an existing PrimaryKeyRecord together with the same table object. This lets a record
    ''' obtained through the generic base layer be read and written through this class's typed
    ''' accessors.
    ''' </summary>
    Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)
        End Sub

    ''' <summary>
    ''' Returns the stored ColumnValue without conversion. Callers can inspect or pass on the raw
    ''' value, whereas the FieldValue variant below always converts it to a string first.
    ''' </summary>
    Public Function GetDocumentNoValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.DocumentNoColumn)
        End Function
    
    
    ''' <summary>
    ''' Converts through ColumnValue.ToString, so the result is whatever text form the base value
    ''' gives for this column.
    ''' </summary>
    Public Function GetDocumentNoFieldValue() As String
       Return MyBase.GetValue(TableUtils.DocumentNoColumn).ToString()
    End Function

    ''' <summary>
    ''' The ColumnValue overload stores the given object as is. The String overload below wraps the
    ''' text in a new ColumnValue, the usual pattern for text columns in this class.
    ''' </summary>
    Public Sub SetDocumentNoFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.DocumentNoColumn)
        End Sub
    Public Sub SetDocumentNoFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.DocumentNoColumn)
        End Sub

    
    ''' <summary>
    ''' Revision number is handled as text, like the document number. It gets the same raw getter,
    ''' string getter and two setters.
    ''' </summary>
    Public Function GetRevisionNoValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.RevisionNoColumn)
        End Function
    
    
    Public Function GetRevisionNoFieldValue() As String
       Return MyBase.GetValue(TableUtils.RevisionNoColumn).ToString()
    End Function

    Public Sub SetRevisionNoFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.RevisionNoColumn)
        End Sub
    Public Sub SetRevisionNoFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.RevisionNoColumn)
        End Sub

    
    Public Function GetCreatedValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.CreatedColumn)
        End Function
    
    
    ''' <summary>
    ''' Reads the creation timestamp as a DateTime through ColumnValue.ToDateTime. How an unset
    ''' value converts is decided by ColumnValue, not by this class.
    ''' </summary>
    Public Function GetCreatedFieldValue() As DateTime
       Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
    End Function

    Public Sub SetCreatedFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.CreatedColumn)
        End Sub
    ''' <summary>
    ''' For non-text columns such as dates, flags and numbers, string input goes to the base
    ''' SetString together with the column, rather than being wrapped in a ColumnValue as text
    ''' columns are. Keep this split when adding overloads to a non-text column.
    ''' </summary>
    Public Sub SetCreatedFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.CreatedColumn)
        End Sub
    ''' <summary>
    ''' The DateTime overload wraps the value directly, so no text parsing takes place on this path.
    ''' </summary>
    Public Sub SetCreatedFieldValue(ByVal val As DateTime)
            MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
        End Sub

    
    Public Function GetDateOfChangeValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.DateOfChangeColumn)
        End Function
    
    
    ''' <summary>
    ''' Reads the change date through the same ToDateTime conversion used for the creation date.
    ''' </summary>
    Public Function GetDateOfChangeFieldValue() As DateTime
       Return MyBase.GetValue(TableUtils.DateOfChangeColumn).ToDateTime()
    End Function

    Public Sub SetDateOfChangeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.DateOfChangeColumn)
        End Sub
    ''' <summary>
    ''' Like the creation date, string input for the change date is passed to SetString with its
    ''' column instead of being wrapped.
    ''' </summary>
    Public Sub SetDateOfChangeFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.DateOfChangeColumn)
        End Sub
    Public Sub SetDateOfChangeFieldValue(ByVal val As DateTime)
            MyBase.SetValue(New ColumnValue(val), TableUtils.DateOfChangeColumn)
        End Sub

    
    Public Function GetSummaryOfChangeValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.SummaryOfChangeColumn)
        End Function
    
    
    ''' <summary>
    ''' Free text describing the change, handled like the other text columns with one raw getter,
    ''' one string getter and two setters.
    ''' </summary>
    Public Function GetSummaryOfChangeFieldValue() As String
       Return MyBase.GetValue(TableUtils.SummaryOfChangeColumn).ToString()
    End Function

    Public Sub SetSummaryOfChangeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.SummaryOfChangeColumn)
        End Sub
    Public Sub SetSummaryOfChangeFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.SummaryOfChangeColumn)
        End Sub

    
    Public Function GetRevisionDetailValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.RevisionDetailColumn)
        End Function
    
    
    ''' <summary>
    ''' Returns the detailed revision text through ColumnValue.ToString, matching the summary
    ''' column's handling.
    ''' </summary>
    Public Function GetRevisionDetailFieldValue() As String
       Return MyBase.GetValue(TableUtils.RevisionDetailColumn).ToString()
    End Function

    Public Sub SetRevisionDetailFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.RevisionDetailColumn)
        End Sub
    Public Sub SetRevisionDetailFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.RevisionDetailColumn)
        End Sub

    
    Public Function GetTrainingNeededValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.TrainingNeededColumn)
        End Function
    
    
    ''' <summary>
    ''' Converts the training flag with ToBoolean. The String overload below goes through SetString,
    ''' so text such as a form field's value can be stored without converting it here.
    ''' </summary>
    Public Function GetTrainingNeededFieldValue() As Boolean
       Return MyBase.GetValue(TableUtils.TrainingNeededColumn).ToBoolean()
    End Function

    Public Sub SetTrainingNeededFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.TrainingNeededColumn)
        End Sub
    Public Sub SetTrainingNeededFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.TrainingNeededColumn)
        End Sub
    Public Sub SetTrainingNeededFieldValue(ByVal val As Boolean)
            MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingNeededColumn)
        End Sub

    
    Public Function GetTrainingDurationValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.TrainingDurationColumn)
        End Function
    
    
    Public Function GetTrainingDurationFieldValue() As Double
       Return MyBase.GetValue(TableUtils.TrainingDurationColumn).ToDouble()
    End Function

    Public Sub SetTrainingDurationFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.TrainingDurationColumn)
        End Sub
    ''' <summary>
    ''' String input for the duration goes to SetString, the same route used for the other non-text
    ''' columns.
    ''' </summary>
    Public Sub SetTrainingDurationFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.TrainingDurationColumn)
        End Sub
    Public Sub SetTrainingDurationFieldValue(ByVal val As Double)
            MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingDurationColumn)
        End Sub
    ''' <summary>
    ''' Decimal and Long each go straight into the matching ColumnValue constructor. The value is
    ''' wrapped in its own type, not first converted to Double.
    ''' </summary>
    Public Sub SetTrainingDurationFieldValue(ByVal val As Decimal)
            MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingDurationColumn)
        End Sub
    Public Sub SetTrainingDurationFieldValue(ByVal val As Long)
            MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingDurationColumn)
        End Sub

    
    Public Function GetEmailListToValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.EmailListToColumn)
        End Function
    
    
    ''' <summary>
    ''' The To recipient list is held as one string. This class does not split or check the
    ''' addresses.
    ''' </summary>
    Public Function GetEmailListToFieldValue() As String
       Return MyBase.GetValue(TableUtils.EmailListToColumn).ToString()
    End Function

    Public Sub SetEmailListToFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.EmailListToColumn)
        End Sub
    Public Sub SetEmailListToFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.EmailListToColumn)
        End Sub

    
    Public Function GetEmailListCCValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.EmailListCCColumn)
        End Function
    
    
    ''' <summary>
    ''' The CC list is stored as a single string in the same way as the To list.
    ''' </summary>
    Public Function GetEmailListCCFieldValue() As String
       Return MyBase.GetValue(TableUtils.EmailListCCColumn).ToString()
    End Function

    Public Sub SetEmailListCCFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.EmailListCCColumn)
        End Sub
    Public Sub SetEmailListCCFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.EmailListCCColumn)
        End Sub

    
    Public Function GetEmailSubjectValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.EmailSubjectColumn)
        End Function
    
    
    ''' <summary>
    ''' Text columns for the email subject and body follow the same string pattern as the change
    ''' text columns.
    ''' </summary>
    Public Function GetEmailSubjectFieldValue() As String
       Return MyBase.GetValue(TableUtils.EmailSubjectColumn).ToString()
    End Function

    Public Sub SetEmailSubjectFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.EmailSubjectColumn)
        End Sub
    Public Sub SetEmailSubjectFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.EmailSubjectColumn)
        End Sub

    
    Public Function GetEmailMessageValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.EmailMessageColumn)
        End Function
    
    
    Public Function GetEmailMessageFieldValue() As String
       Return MyBase.GetValue(TableUtils.EmailMessageColumn).ToString()
    End Function

    Public Sub SetEmailMessageFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.EmailMessageColumn)
        End Sub
    Public Sub SetEmailMessageFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.EmailMessageColumn)
        End Sub

    
    Public Function GetFilePathValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.FilePathColumn)
        End Function
    
    
    ''' <summary>
    ''' The file path is stored and returned as plain text. Nothing here checks that the file
    ''' exists.
    ''' </summary>
    Public Function GetFilePathFieldValue() As String
       Return MyBase.GetValue(TableUtils.FilePathColumn).ToString()
    End Function

    Public Sub SetFilePathFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.FilePathColumn)
        End Sub
    Public Sub SetFilePathFieldValue(ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.FilePathColumn)
        End Sub

    
    Public Function GetDraftValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.DraftColumn)
        End Function
    
    
    ''' <summary>
    ''' Reads the draft flag through ToBoolean, and it is written through the same three setter
    ''' forms as the other flags.
    ''' </summary>
    Public Function GetDraftFieldValue() As Boolean
       Return MyBase.GetValue(TableUtils.DraftColumn).ToBoolean()
    End Function

    Public Sub SetDraftFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.DraftColumn)
        End Sub
    Public Sub SetDraftFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.DraftColumn)
        End Sub
    Public Sub SetDraftFieldValue(ByVal val As Boolean)
            MyBase.SetValue(New ColumnValue(val), TableUtils.DraftColumn)
        End Sub

    
    Public Function GetExpiredValue() As ColumnValue
            Return MyBase.GetValue(TableUtils.ExpiredColumn)
        End Function
    
    
    ''' <summary>
    ''' The expired flag mirrors the draft flag: a raw getter, a Boolean getter, and ColumnValue,
    ''' String and Boolean setters.
    ''' </summary>
    Public Function GetExpiredFieldValue() As Boolean
       Return MyBase.GetValue(TableUtils.ExpiredColumn).ToBoolean()
    End Function

    Public Sub SetExpiredFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, TableUtils.ExpiredColumn)
        End Sub
    Public Sub SetExpiredFieldValue(ByVal val As String)
            MyBase.SetString(val, TableUtils.ExpiredColumn)
        End Sub
    Public Sub SetExpiredFieldValue(ByVal val As Boolean)
            MyBase.SetValue(New ColumnValue(val), TableUtils.ExpiredColumn)
        End Sub

#End Region


#Region "Convenience methods to get field names"

   
    ''' <summary>
    ''' Each property here reads and writes the same column as the matching Get and Set methods
    ''' above, so both styles can be mixed on one record. Only the column's main type is offered;
    ''' the property takes no string or ColumnValue input.
    ''' </summary>
    Public Property DocumentNo As String
        Get
                Return MyBase.GetValue(TableUtils.DocumentNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.DocumentNoColumn)
            End Set
    End Property


   
    Public Property RevisionNo As String
        Get
                Return MyBase.GetValue(TableUtils.RevisionNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.RevisionNoColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' Takes and returns DateTime only. Text input for this column has to go through
    ''' SetCreatedFieldValue(String).
    ''' </summary>
    Public Property Created As DateTime
        Get
                Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' Reads and writes the change date through the same column key as GetDateOfChangeFieldValue
    ''' and its DateTime setter.
    ''' </summary>
    Public Property DateOfChange As DateTime
        Get
                Return MyBase.GetValue(TableUtils.DateOfChangeColumn).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                MyBase.SetValue(New ColumnValue(val), TableUtils.DateOfChangeColumn)
            End Set
    End Property


   
    Public Property SummaryOfChange As String
        Get
                Return MyBase.GetValue(TableUtils.SummaryOfChangeColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.SummaryOfChangeColumn)
            End Set
    End Property


   
    Public Property RevisionDetail As String
        Get
                Return MyBase.GetValue(TableUtils.RevisionDetailColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.RevisionDetailColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' Boolean only. A text flag has to be set through SetTrainingNeededFieldValue(String).
    ''' </summary>
    Public Property TrainingNeeded As Boolean
        Get
                Return MyBase.GetValue(TableUtils.TrainingNeededColumn).ToBoolean()
            End Get
            Set(ByVal val As Boolean)
                MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingNeededColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' The setter accepts only Double. Decimal and Long durations have to use the
    ''' SetTrainingDurationFieldValue overloads, which store them under their own types.
    ''' </summary>
    Public Property TrainingDuration As Double
        Get
                Return MyBase.GetValue(TableUtils.TrainingDurationColumn).ToDouble()
            End Get
            Set(ByVal val As Double)
                MyBase.SetValue(New ColumnValue(val), TableUtils.TrainingDurationColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' The email properties give plain string access to the recipient lists, subject and body,
    ''' using the same column keys as their methods.
    ''' </summary>
    Public Property EmailListTo As String
        Get
                Return MyBase.GetValue(TableUtils.EmailListToColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.EmailListToColumn)
            End Set
    End Property


   
    Public Property EmailListCC As String
        Get
                Return MyBase.GetValue(TableUtils.EmailListCCColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.EmailListCCColumn)
            End Set
    End Property


   
    Public Property EmailSubject As String
        Get
                Return MyBase.GetValue(TableUtils.EmailSubjectColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.EmailSubjectColumn)
            End Set
    End Property


   
    Public Property EmailMessage As String
        Get
                Return MyBase.GetValue(TableUtils.EmailMessageColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.EmailMessageColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' Reads and writes the same column as GetFilePathFieldValue and SetFilePathFieldValue(String).
    ''' </summary>
    Public Property FilePath As String
        Get
                Return MyBase.GetValue(TableUtils.FilePathColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New ColumnValue(val), TableUtils.FilePathColumn)
            End Set
    End Property


   
    ''' <summary>
    ''' Draft and Expired expose the Boolean form only. String input uses the SetString-based setter
    ''' methods.
    ''' </summary>
    Public Property Draft As Boolean
        Get
                Return MyBase.GetValue(TableUtils.DraftColumn).ToBoolean()
            End Get
            Set(ByVal val As Boolean)
                MyBase.SetValue(New ColumnValue(val), TableUtils.DraftColumn)
            End Set
    End Property


   
    Public Property Expired As Boolean
        Get
                Return MyBase.GetValue(TableUtils.ExpiredColumn).ToBoolean()
            End Get
            Set(ByVal val As Boolean)
                MyBase.SetValue(New ColumnValue(val), TableUtils.ExpiredColumn)
            End Set
    End Property

#End Region


    ''' <summary>
    ''' This single shared RevisionTable instance supplies every column key used above and is handed
    ''' to the base constructors. Shadows hides any inherited member of the same name, so code in
    ''' this class always resolves TableUtils to this RevisionTable-typed field.
    ''' </summary>
    Public Shared Shadows ReadOnly TableUtils As RevisionTable = RevisionTable.Instance

    
End Class
End Namespace
