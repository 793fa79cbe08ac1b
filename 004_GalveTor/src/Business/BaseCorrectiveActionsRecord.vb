' Gives typed read and write access to the columns of one row of the corrective actions view,
' built on the inherited keyless record. Each accessor looks up its column through the shared
' TableUtils and passes it to the inherited GetValue, SetValue or SetString, so the class declares
' no instance fields of its own. Text columns are read with ToString and written as a new
' ColumnValue. The four date columns are read with ToDateTime and also accept DateTime and
' raw-string writes. The properties at the end repeat the typed getters and setters, so both
' routes reach the same stored value.
Imports BaseClasses.Data

Namespace Business
#Region "BaseCorrectiveActionsRecord Class"
''' <summary>
''' Both constructors are Protected, so outside code can't create a record of this type with New; it
''' is only built from a subclass or from inside this class.
''' </summary>
Public Class BaseCorrectiveActionsRecord
	Inherits KeylessRecord
    ''' <summary>
    ''' A single shared, read-only reference to the view's Instance, set when the class is first
    ''' used and before any constructor body runs, so the constructors can pass it to the base.
    ''' Every column object used below, such as CARNoColumn, is read from it. If a column is renamed
    ''' or dropped on the view class, these accessors fail at compile time, not at run time.
    ''' </summary>
    Public Shared ReadOnly TableUtils As CorrectiveActionsView = CorrectiveActionsView.Instance

#Region "Constructors"

	''' <summary>
	''' Binds a new record to the view by giving TableUtils to the base, with no source record to
	''' take values from.
	''' </summary>
	Protected Sub New()
        MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Passes both the given record and TableUtils to the base; how values carry over from that
	''' record is decided there, not in this class.
	''' </summary>
	Protected Sub New(ByVal record As KeylessRecord)
        MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"


#Region "CARNo"

	''' <summary>
	''' Returns the stored ColumnValue without conversion, so a caller can examine the value itself;
	''' the getter below turns the same value into text.
	''' </summary>
	Public Function GetCARNoValue() As ColumnValue
        Return GetValue(TableUtils.CARNoColumn)
    End Function

    ''' <summary>
    ''' The value comes from ColumnValue.ToString, so callers get exactly what ToString gives,
    ''' whatever the column holds.
    ''' </summary>
    Public Function GetCARNoFieldValue() As String
        Return GetValue(TableUtils.CARNoColumn).ToString()
    End Function

    ''' <summary>
    ''' This overload hands the caller's ColumnValue straight to SetValue, while the String overload
    ''' below wraps the text in a new ColumnValue first; both write the CARNo column.
    ''' </summary>
    Public Sub SetCARNoFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CARNoColumn)
    End Sub

    ''' <summary>
    ''' Passing Nothing still builds a ColumnValue, so how a null string is stored depends on the
    ''' ColumnValue constructor, not on anything checked here.
    ''' </summary>
    Public Sub SetCARNoFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.CARNoColumn)
    End Sub

#End Region ' CARNo

#Region "Type"

	Public Function GetTypeValue() As ColumnValue
        Return GetValue(TableUtils.TypeColumn)
    End Function

    Public Function GetTypeFieldValue() As String
        Return GetValue(TableUtils.TypeColumn).ToString()
    End Function

    Public Sub SetTypeFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.TypeColumn)
    End Sub

    Public Sub SetTypeFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.TypeColumn)
    End Sub

#End Region ' Type

#Region "Category"

	Public Function GetCategoryValue() As ColumnValue
        Return GetValue(TableUtils.CategoryColumn)
    End Function

    Public Function GetCategoryFieldValue() As String
        Return GetValue(TableUtils.CategoryColumn).ToString()
    End Function

    Public Sub SetCategoryFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CategoryColumn)
    End Sub

    Public Sub SetCategoryFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
    End Sub

#End Region ' Category

#Region "SubjectOfCAR"

	Public Function GetSubjectOfCARValue() As ColumnValue
        Return GetValue(TableUtils.SubjectOfCARColumn)
    End Function

    Public Function GetSubjectOfCARFieldValue() As String
        Return GetValue(TableUtils.SubjectOfCARColumn).ToString()
    End Function

    Public Sub SetSubjectOfCARFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.SubjectOfCARColumn)
    End Sub

    Public Sub SetSubjectOfCARFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.SubjectOfCARColumn)
    End Sub

#End Region ' SubjectOfCAR

#Region "Priority"

	''' <summary>
	''' Priority is read and written as text in both directions. Any sorting or comparison done on
	''' the returned strings is by characters: under ordinal comparison "10" sorts before "9"
	''' because '1' precedes '9'. Convert to a number first if numeric order matters.
	''' </summary>
	Public Function GetPriorityValue() As ColumnValue
        Return GetValue(TableUtils.PriorityColumn)
    End Function

    Public Function GetPriorityFieldValue() As String
        Return GetValue(TableUtils.PriorityColumn).ToString()
    End Function

    Public Sub SetPriorityFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.PriorityColumn)
    End Sub

    Public Sub SetPriorityFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
    End Sub

#End Region ' Priority

#Region "DepartmentNo"

	''' <summary>
	''' DepartmentNo is also handled purely as a String. A caller matching department numbers is
	''' comparing text, and this class applies no numeric conversion on read or write.
	''' </summary>
	Public Function GetDepartmentNoValue() As ColumnValue
        Return GetValue(TableUtils.DepartmentNoColumn)
    End Function

    Public Function GetDepartmentNoFieldValue() As String
        Return GetValue(TableUtils.DepartmentNoColumn).ToString()
    End Function

    Public Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.DepartmentNoColumn)
    End Sub

    Public Sub SetDepartmentNoFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
    End Sub

#End Region ' DepartmentNo

#Region "ActivatingDate"

	''' <summary>
	''' Date columns differ from text columns in two ways: the FieldValue getter converts with
	''' ToDateTime rather than ToString, and the setters add a DateTime overload next to the
	''' ColumnValue and String ones.
	''' </summary>
	Public Function GetActivatingDateValue() As ColumnValue
        Return GetValue(TableUtils.ActivatingDateColumn)
    End Function

    ''' <summary>
    ''' DateTime is a non-nullable value type, so this getter can't return Nothing for an empty
    ''' column; the result is whatever ToDateTime gives. A caller that must tell a missing date
    ''' apart should read GetActivatingDateValue and inspect the ColumnValue first.
    ''' </summary>
    Public Function GetActivatingDateFieldValue() As DateTime
        Return GetValue(TableUtils.ActivatingDateColumn).ToDateTime()
    End Function

    Public Sub SetActivatingDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ActivatingDateColumn)
    End Sub

    ''' <summary>
    ''' Unlike the text columns, the String overload of a date setter does not wrap the text in a
    ''' ColumnValue. It gives the raw string and the column to SetString, so any turning of the text
    ''' into a date happens there. Whatever the DateTime getter later returns depends on that step.
    ''' </summary>
    Public Sub SetActivatingDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.ActivatingDateColumn)
    End Sub

    ''' <summary>
    ''' The DateTime overload builds the ColumnValue directly and never goes through SetString; the
    ''' ActivatingDate property setter writes by this same route.
    ''' </summary>
    Public Sub SetActivatingDateFieldValue(ByVal val As DateTime)
        SetValue(New ColumnValue(val), TableUtils.ActivatingDateColumn)
    End Sub

#End Region ' ActivatingDate

#Region "ResponseRequiredDate"

	''' <summary>
	''' ResponseRequiredDate and ResponseDate are stored and returned independently; no member here
	''' compares them. Checks such as whether a response came after its required date must be done
	''' by the caller.
	''' </summary>
	Public Function GetResponseRequiredDateValue() As ColumnValue
        Return GetValue(TableUtils.ResponseRequiredDateColumn)
    End Function

    Public Function GetResponseRequiredDateFieldValue() As DateTime
        Return GetValue(TableUtils.ResponseRequiredDateColumn).ToDateTime()
    End Function

    Public Sub SetResponseRequiredDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ResponseRequiredDateColumn)
    End Sub

    Public Sub SetResponseRequiredDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.ResponseRequiredDateColumn)
    End Sub

    Public Sub SetResponseRequiredDateFieldValue(ByVal val As DateTime)
        SetValue(New ColumnValue(val), TableUtils.ResponseRequiredDateColumn)
    End Sub

#End Region ' ResponseRequiredDate

#Region "ResponseDate"

	Public Function GetResponseDateValue() As ColumnValue
        Return GetValue(TableUtils.ResponseDateColumn)
    End Function

    Public Function GetResponseDateFieldValue() As DateTime
        Return GetValue(TableUtils.ResponseDateColumn).ToDateTime()
    End Function

    Public Sub SetResponseDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ResponseDateColumn)
    End Sub

    Public Sub SetResponseDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.ResponseDateColumn)
    End Sub

    Public Sub SetResponseDateFieldValue(ByVal val As DateTime)
        SetValue(New ColumnValue(val), TableUtils.ResponseDateColumn)
    End Sub

#End Region ' ResponseDate

#Region "ClosingDate"

	''' <summary>
	''' Setting ClosingDate here writes only its own column. Nothing in this class updates Status to
	''' match, so any rule tying a closing date to a status has to be kept by the caller.
	''' </summary>
	Public Function GetClosingDateValue() As ColumnValue
        Return GetValue(TableUtils.ClosingDateColumn)
    End Function

    Public Function GetClosingDateFieldValue() As DateTime
        Return GetValue(TableUtils.ClosingDateColumn).ToDateTime()
    End Function

    Public Sub SetClosingDateFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ClosingDateColumn)
    End Sub

    Public Sub SetClosingDateFieldValue(ByVal val As String)
        SetString(val, TableUtils.ClosingDateColumn)
    End Sub

    Public Sub SetClosingDateFieldValue(ByVal val As DateTime)
        SetValue(New ColumnValue(val), TableUtils.ClosingDateColumn)
    End Sub

#End Region ' ClosingDate

#Region "Originator"

	Public Function GetOriginatorValue() As ColumnValue
        Return GetValue(TableUtils.OriginatorColumn)
    End Function

    Public Function GetOriginatorFieldValue() As String
        Return GetValue(TableUtils.OriginatorColumn).ToString()
    End Function

    Public Sub SetOriginatorFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.OriginatorColumn)
    End Sub

    Public Sub SetOriginatorFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.OriginatorColumn)
    End Sub

#End Region ' Originator

#Region "PartNo"

	Public Function GetPartNoValue() As ColumnValue
        Return GetValue(TableUtils.PartNoColumn)
    End Function

    Public Function GetPartNoFieldValue() As String
        Return GetValue(TableUtils.PartNoColumn).ToString()
    End Function

    Public Sub SetPartNoFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.PartNoColumn)
    End Sub

    Public Sub SetPartNoFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.PartNoColumn)
    End Sub

#End Region ' PartNo

#Region "AssignedTo"

	''' <summary>
	''' AssignedTo, RecipientName and ResponsibleManager are separate text columns; each setter
	''' writes only its own column and leaves the other two unchanged.
	''' </summary>
	Public Function GetAssignedToValue() As ColumnValue
        Return GetValue(TableUtils.AssignedToColumn)
    End Function

    Public Function GetAssignedToFieldValue() As String
        Return GetValue(TableUtils.AssignedToColumn).ToString()
    End Function

    Public Sub SetAssignedToFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.AssignedToColumn)
    End Sub

    Public Sub SetAssignedToFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.AssignedToColumn)
    End Sub

#End Region ' AssignedTo

#Region "OriginatorsCompany"

	Public Function GetOriginatorsCompanyValue() As ColumnValue
        Return GetValue(TableUtils.OriginatorsCompanyColumn)
    End Function

    Public Function GetOriginatorsCompanyFieldValue() As String
        Return GetValue(TableUtils.OriginatorsCompanyColumn).ToString()
    End Function

    Public Sub SetOriginatorsCompanyFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.OriginatorsCompanyColumn)
    End Sub

    Public Sub SetOriginatorsCompanyFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.OriginatorsCompanyColumn)
    End Sub

#End Region ' OriginatorsCompany

#Region "InspectionReportNo"

	Public Function GetInspectionReportNoValue() As ColumnValue
        Return GetValue(TableUtils.InspectionReportNoColumn)
    End Function

    Public Function GetInspectionReportNoFieldValue() As String
        Return GetValue(TableUtils.InspectionReportNoColumn).ToString()
    End Function

    Public Sub SetInspectionReportNoFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.InspectionReportNoColumn)
    End Sub

    Public Sub SetInspectionReportNoFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.InspectionReportNoColumn)
    End Sub

#End Region ' InspectionReportNo

#Region "RecipientName"

	Public Function GetRecipientNameValue() As ColumnValue
        Return GetValue(TableUtils.RecipientNameColumn)
    End Function

    Public Function GetRecipientNameFieldValue() As String
        Return GetValue(TableUtils.RecipientNameColumn).ToString()
    End Function

    Public Sub SetRecipientNameFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.RecipientNameColumn)
    End Sub

    Public Sub SetRecipientNameFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.RecipientNameColumn)
    End Sub

#End Region ' RecipientName

#Region "ResponsibleManager"

	Public Function GetResponsibleManagerValue() As ColumnValue
        Return GetValue(TableUtils.ResponsibleManagerColumn)
    End Function

    Public Function GetResponsibleManagerFieldValue() As String
        Return GetValue(TableUtils.ResponsibleManagerColumn).ToString()
    End Function

    Public Sub SetResponsibleManagerFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ResponsibleManagerColumn)
    End Sub

    Public Sub SetResponsibleManagerFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.ResponsibleManagerColumn)
    End Sub

#End Region ' ResponsibleManager

#Region "Status"

	''' <summary>
	''' Status is a plain String here. No member limits it to a fixed set of values, so any text
	''' passed in, including text that differs only in case or spacing, goes to SetValue as given.
	''' </summary>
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

#End Region ' Status

#Region "DepartmentName"

	Public Function GetDepartmentNameValue() As ColumnValue
        Return GetValue(TableUtils.DepartmentNameColumn)
    End Function

    Public Function GetDepartmentNameFieldValue() As String
        Return GetValue(TableUtils.DepartmentNameColumn).ToString()
    End Function

    Public Sub SetDepartmentNameFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.DepartmentNameColumn)
    End Sub

    Public Sub SetDepartmentNameFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)
    End Sub

#End Region ' DepartmentName

#Region "ConcernDetails"

	''' <summary>
	''' ConcernDetails, RootCause and CorrectiveAction are handled exactly like the short text
	''' fields. No length check runs in this class before the value reaches SetValue.
	''' </summary>
	Public Function GetConcernDetailsValue() As ColumnValue
        Return GetValue(TableUtils.ConcernDetailsColumn)
    End Function

    Public Function GetConcernDetailsFieldValue() As String
        Return GetValue(TableUtils.ConcernDetailsColumn).ToString()
    End Function

    Public Sub SetConcernDetailsFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ConcernDetailsColumn)
    End Sub

    Public Sub SetConcernDetailsFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.ConcernDetailsColumn)
    End Sub

#End Region ' ConcernDetails

#Region "RootCause"

	Public Function GetRootCauseValue() As ColumnValue
        Return GetValue(TableUtils.RootCauseColumn)
    End Function

    Public Function GetRootCauseFieldValue() As String
        Return GetValue(TableUtils.RootCauseColumn).ToString()
    End Function

    Public Sub SetRootCauseFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.RootCauseColumn)
    End Sub

    Public Sub SetRootCauseFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.RootCauseColumn)
    End Sub

#End Region ' RootCause

#Region "CorrectiveAction"

	Public Function GetCorrectiveActionValue() As ColumnValue
        Return GetValue(TableUtils.CorrectiveActionColumn)
    End Function

    Public Function GetCorrectiveActionFieldValue() As String
        Return GetValue(TableUtils.CorrectiveActionColumn).ToString()
    End Function

    Public Sub SetCorrectiveActionFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.CorrectiveActionColumn)
    End Sub

    Public Sub SetCorrectiveActionFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.CorrectiveActionColumn)
    End Sub

#End Region ' CorrectiveAction

#Region "Review"

	Public Function GetReviewValue() As ColumnValue
        Return GetValue(TableUtils.ReviewColumn)
    End Function

    Public Function GetReviewFieldValue() As String
        Return GetValue(TableUtils.ReviewColumn).ToString()
    End Function

    Public Sub SetReviewFieldValue(ByVal val As ColumnValue)
        SetValue(val, TableUtils.ReviewColumn)
    End Sub

    Public Sub SetReviewFieldValue(ByVal val As String)
        SetValue(New ColumnValue(val), TableUtils.ReviewColumn)
    End Sub

#End Region ' Review

#End Region

#Region "Convenience properties to get/set values of fields"

	''' <summary>
	''' Reads and writes exactly as GetCARNoFieldValue and SetCARNoFieldValue(String) do; the local
	''' colValue only names the wrapper before SetValue. The other text properties below follow the
	''' same shape for their own columns.
	''' </summary>
	Public Property CARNo() As String
		Get
            Return GetValue(TableUtils.CARNoColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.CARNoColumn)
		End Set
    End Property
	Public Property Type() As String
		Get
            Return GetValue(TableUtils.TypeColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.TypeColumn)
		End Set
    End Property
	Public Property Category() As String
		Get
            Return GetValue(TableUtils.CategoryColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.CategoryColumn)
		End Set
    End Property
	Public Property SubjectOfCAR() As String
		Get
            Return GetValue(TableUtils.SubjectOfCARColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.SubjectOfCARColumn)
		End Set
    End Property
	Public Property Priority() As String
		Get
            Return GetValue(TableUtils.PriorityColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.PriorityColumn)
		End Set
    End Property
	''' <summary>
	''' Like GetDepartmentNoFieldValue, this property exposes the number as text, so assigning it a
	''' numeric value relies on Visual Basic converting that value to a String first.
	''' </summary>
	Public Property DepartmentNo() As String
		Get
            Return GetValue(TableUtils.DepartmentNoColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.DepartmentNoColumn)
		End Set
    End Property
	''' <summary>
	''' Date properties take and return DateTime only and have no string form. Text input has to go
	''' through SetActivatingDateFieldValue(String) and its SetString path. The property getter has
	''' the same empty-column behaviour as the DateTime FieldValue getter.
	''' </summary>
	Public Property ActivatingDate() As DateTime
		Get
            Return GetValue(TableUtils.ActivatingDateColumn).ToDateTime()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ActivatingDateColumn)
		End Set
    End Property
	Public Property ResponseRequiredDate() As DateTime
		Get
            Return GetValue(TableUtils.ResponseRequiredDateColumn).ToDateTime()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ResponseRequiredDateColumn)
		End Set
    End Property
	Public Property ResponseDate() As DateTime
		Get
            Return GetValue(TableUtils.ResponseDateColumn).ToDateTime()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ResponseDateColumn)
		End Set
    End Property
	''' <summary>
	''' Assigning ClosingDate through this property wraps a DateTime in a new ColumnValue, matching
	''' the DateTime setter overload, so it never depends on how SetString handles text.
	''' </summary>
	Public Property ClosingDate() As DateTime
		Get
            Return GetValue(TableUtils.ClosingDateColumn).ToDateTime()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ClosingDateColumn)
		End Set
    End Property
	Public Property Originator() As String
		Get
            Return GetValue(TableUtils.OriginatorColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.OriginatorColumn)
		End Set
    End Property
	Public Property PartNo() As String
		Get
            Return GetValue(TableUtils.PartNoColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.PartNoColumn)
		End Set
    End Property
	Public Property AssignedTo() As String
		Get
            Return GetValue(TableUtils.AssignedToColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.AssignedToColumn)
		End Set
    End Property
	Public Property OriginatorsCompany() As String
		Get
            Return GetValue(TableUtils.OriginatorsCompanyColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.OriginatorsCompanyColumn)
		End Set
    End Property
	Public Property InspectionReportNo() As String
		Get
            Return GetValue(TableUtils.InspectionReportNoColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.InspectionReportNoColumn)
		End Set
    End Property
	Public Property RecipientName() As String
		Get
            Return GetValue(TableUtils.RecipientNameColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.RecipientNameColumn)
		End Set
    End Property
	Public Property ResponsibleManager() As String
		Get
            Return GetValue(TableUtils.ResponsibleManagerColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ResponsibleManagerColumn)
		End Set
    End Property
	''' <summary>
	''' Reading Status calls GetValue and ToString on every access, with no caching in this class,
	''' so a value changed through SetStatusFieldValue is seen at once.
	''' </summary>
	Public Property Status() As String
		Get
            Return GetValue(TableUtils.StatusColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.StatusColumn)
		End Set
    End Property
	Public Property DepartmentName() As String
		Get
            Return GetValue(TableUtils.DepartmentNameColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.DepartmentNameColumn)
		End Set
    End Property
	Public Property ConcernDetails() As String
		Get
            Return GetValue(TableUtils.ConcernDetailsColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ConcernDetailsColumn)
		End Set
    End Property
	Public Property RootCause() As String
		Get
            Return GetValue(TableUtils.RootCauseColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.RootCauseColumn)
		End Set
    End Property
	Public Property CorrectiveAction() As String
		Get
            Return GetValue(TableUtils.CorrectiveActionColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.CorrectiveActionColumn)
		End Set
    End Property
	''' <summary>
	''' Last of the mirrored properties. A new column needs both a method region above and a
	''' property here, wired to the same TableUtils column. If one is missed or points at a
	''' different column, the two routes will read and write different data.
	''' </summary>
	Public Property Review() As String
		Get
            Return GetValue(TableUtils.ReviewColumn).ToString()
        End Get
		Set
            Dim colValue As ColumnValue = New ColumnValue(Value)
            SetValue(colValue, TableUtils.ReviewColumn)
		End Set
    End Property
#End Region

End Class
#End Region
End Namespace
