Imports System.Data.OleDb
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="TrainingEventsRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="TrainingEventsView"></see> class.
''' </remarks>
''' <seealso cref="TrainingEventsView"></seealso>
''' <seealso cref="TrainingEventsRecord"></seealso>
Public Class BaseTrainingEventsRecord
	Inherits KeylessRecord

	''' <summary>
	''' This is a convenience instance of the Data Access Control class.  This object is used is used to 
	''' perform any data manipulation to the underlying database.
	''' </summary>
	''' <remarks>
	''' Example:
	'''	    ' Update the database record with the values from this class.
	'''	    TrainingEventsRecord rec;
	'''     rec.Save();
	''' </remarks>
	''' <seealso cref="TrainingEventsView"></seealso>
	''' <seealso cref="TrainingEventsRecord"></seealso>
	Public Shared ReadOnly TableUtils As TrainingEventsView = TrainingEventsView.Instance

	#Region " Constructors "

	'''	<exclude/>
	Protected Sub New()
		' TableUtils is a Shared ReadOnly field, so its initializer runs before any instance
		' constructor. The base class therefore always receives the one shared TrainingEventsView,
		' never Nothing. Every record of this type shares that view, and every accessor below
		' resolves its columns through it.
		MyBase.new(TableUtils)
	End Sub

	'''	<exclude/>
	Protected Sub New(ByVal record As KeylessRecord)
		' This constructor passes both the given record and the same shared view to the base
		' class. The view therefore stays the source of column definitions whichever constructor
		' is used.
		MyBase.new(record, TableUtils)
	End Sub

	#End Region

	#Region " Convenience methods to get/set values of fields "

	#Region " EventNo "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventNoColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventNo 
	'''	from the EventNo column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventNoColumn"></seealso>
	Public Function GetEventNoValue() As ColumnValue
		' Returns the ColumnValue before any conversion. Use it instead of the typed getter when
		' the caller has to look at the column value itself before turning it into a string, date
		' or number.
		Return GetValue(TableUtils.EventNoColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventNoColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventNo 
	'''	from EventNo column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventNoColumn"></seealso>
	Public Function GetEventNoFieldValue() As String
		' The string comes from ToString on the ColumnValue, so whatever that method returns for
		' this column is what callers see. The EventNo property reads the same way.
		Return GetValue(TableUtils.EventNoColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.EventNoColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetEventNoFieldValue(ByVal val As ColumnValue)
		' Setvalue and SetValue name the same inherited method, because Visual Basic identifiers
		' are not case-sensitive. Note the order: value first, then column, which is the reverse
		' of the order in the summary above.
		Setvalue(val, TableUtils.EventNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.EventNoColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetEventNoFieldValue(ByVal val As String)
        ' For text columns the String overload wraps the argument directly, with no SetString
        ' step; the date and cost columns differ on this point. The EventNo property setter does
        ' the same as this overload.
        Setvalue(New ColumnValue(val), TableUtils.EventNoColumn)	
	End Sub


	#End Region

	#Region " EventTitle "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventTitleColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventTitle 
	'''	from the EventTitle column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventTitleColumn"></seealso>
	Public Function GetEventTitleValue() As ColumnValue
		Return GetValue(TableUtils.EventTitleColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventTitleColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventTitle 
	'''	from EventTitle column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventTitleColumn"></seealso>
	Public Function GetEventTitleFieldValue() As String
		Return GetValue(TableUtils.EventTitleColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.EventTitleColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetEventTitleFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.EventTitleColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.EventTitleColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetEventTitleFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.EventTitleColumn)	
	End Sub


	#End Region

	#Region " EventTypeCode "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventTypeCodeColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventTypeCode 
	'''	from the EventTypeCode column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventTypeCodeColumn"></seealso>
	Public Function GetEventTypeCodeValue() As ColumnValue
		Return GetValue(TableUtils.EventTypeCodeColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.EventTypeCodeColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of EventTypeCode 
	'''	from EventTypeCode column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.EventTypeCodeColumn"></seealso>
	Public Function GetEventTypeCodeFieldValue() As String
		Return GetValue(TableUtils.EventTypeCodeColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.EventTypeCodeColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetEventTypeCodeFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.EventTypeCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.EventTypeCodeColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetEventTypeCodeFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.EventTypeCodeColumn)	
	End Sub


	#End Region

	#Region " TypeDescription "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.TypeDescriptionColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of TypeDescription 
	'''	from the TypeDescription column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.TypeDescriptionColumn"></seealso>
	Public Function GetTypeDescriptionValue() As ColumnValue
		Return GetValue(TableUtils.TypeDescriptionColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.TypeDescriptionColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of TypeDescription 
	'''	from TypeDescription column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.TypeDescriptionColumn"></seealso>
	Public Function GetTypeDescriptionFieldValue() As String
		Return GetValue(TableUtils.TypeDescriptionColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.TypeDescriptionColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetTypeDescriptionFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.TypeDescriptionColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.TypeDescriptionColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetTypeDescriptionFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.TypeDescriptionColumn)	
	End Sub


	#End Region

	#Region " Category "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CategoryColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of Category 
	'''	from the Category column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CategoryColumn"></seealso>
	Public Function GetCategoryValue() As ColumnValue
		Return GetValue(TableUtils.CategoryColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CategoryColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of Category 
	'''	from Category column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CategoryColumn"></seealso>
	Public Function GetCategoryFieldValue() As String
		Return GetValue(TableUtils.CategoryColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.CategoryColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetCategoryFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.CategoryColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.CategoryColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetCategoryFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.CategoryColumn)	
	End Sub


	#End Region

	#Region " CourseCode "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CourseCodeColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of CourseCode 
	'''	from the CourseCode column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CourseCodeColumn"></seealso>
	Public Function GetCourseCodeValue() As ColumnValue
		Return GetValue(TableUtils.CourseCodeColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CourseCodeColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of CourseCode 
	'''	from CourseCode column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CourseCodeColumn"></seealso>
	Public Function GetCourseCodeFieldValue() As String
		Return GetValue(TableUtils.CourseCodeColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.CourseCodeColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetCourseCodeFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.CourseCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.CourseCodeColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetCourseCodeFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.CourseCodeColumn)	
	End Sub


	#End Region

	#Region " InstructorCode "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.InstructorCodeColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of InstructorCode 
	'''	from the InstructorCode column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.InstructorCodeColumn"></seealso>
	Public Function GetInstructorCodeValue() As ColumnValue
		Return GetValue(TableUtils.InstructorCodeColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.InstructorCodeColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of InstructorCode 
	'''	from InstructorCode column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.InstructorCodeColumn"></seealso>
	Public Function GetInstructorCodeFieldValue() As String
		Return GetValue(TableUtils.InstructorCodeColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.InstructorCodeColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetInstructorCodeFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.InstructorCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.InstructorCodeColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetInstructorCodeFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.InstructorCodeColumn)	
	End Sub


	#End Region

	#Region " RefStandard "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.RefStandardColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of RefStandard 
	'''	from the RefStandard column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.RefStandardColumn"></seealso>
	Public Function GetRefStandardValue() As ColumnValue
		Return GetValue(TableUtils.RefStandardColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.RefStandardColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of RefStandard 
	'''	from RefStandard column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.RefStandardColumn"></seealso>
	Public Function GetRefStandardFieldValue() As String
		Return GetValue(TableUtils.RefStandardColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.RefStandardColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetRefStandardFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.RefStandardColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.RefStandardColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetRefStandardFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.RefStandardColumn)	
	End Sub


	#End Region

	#Region " RefAudit "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.RefAuditColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of RefAudit 
	'''	from the RefAudit column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.RefAuditColumn"></seealso>
	Public Function GetRefAuditValue() As ColumnValue
		Return GetValue(TableUtils.RefAuditColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.RefAuditColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of RefAudit 
	'''	from RefAudit column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.RefAuditColumn"></seealso>
	Public Function GetRefAuditFieldValue() As String
		Return GetValue(TableUtils.RefAuditColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.RefAuditColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetRefAuditFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.RefAuditColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.RefAuditColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetRefAuditFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.RefAuditColumn)	
	End Sub


	#End Region

	#Region " Status "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.StatusColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of Status 
	'''	from the Status column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.StatusColumn"></seealso>
	Public Function GetStatusValue() As ColumnValue
		Return GetValue(TableUtils.StatusColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.StatusColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of Status 
	'''	from Status column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.StatusColumn"></seealso>
	Public Function GetStatusFieldValue() As String
		Return GetValue(TableUtils.StatusColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.StatusColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetStatusFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.StatusColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.StatusColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetStatusFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.StatusColumn)	
	End Sub


	#End Region

	#Region " ScheduledStartDate "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ScheduledStartDateColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ScheduledStartDate 
	'''	from the ScheduledStartDate column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ScheduledStartDateColumn"></seealso>
	Public Function GetScheduledStartDateValue() As ColumnValue
		Return GetValue(TableUtils.ScheduledStartDateColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ScheduledStartDateColumn).ToDateTime()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ScheduledStartDate 
	'''	from ScheduledStartDate column as a date.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ScheduledStartDateColumn"></seealso>
	Public Function GetScheduledStartDateFieldValue() As Date
		' The Date result comes from ToDateTime on the ColumnValue. Callers that need the value
		' before conversion should use GetScheduledStartDateValue.
		Return GetValue(TableUtils.ScheduledStartDateColumn).ToDateTime()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.ScheduledStartDateColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetScheduledStartDateFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.ScheduledStartDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.ScheduledStartDateColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetScheduledStartDateFieldValue(ByVal val As String)
		' Unlike the text columns, whose String overloads wrap the string unchanged in a
		' ColumnValue, the date and cost columns hand string input to SetString. Rewriting this as
		' New ColumnValue(val) would store the raw text instead of going through that path.
		SetString(val, TableUtils.ScheduledStartDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ScheduledStartDateColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetScheduledStartDateFieldValue(ByVal val As Date)
        ' A Date argument resolves to this overload and is wrapped unchanged. A string that looks
        ' like a date goes to the SetString overload instead.
		Setvalue(New ColumnValue(val), TableUtils.ScheduledStartDateColumn)	
	End Sub


	#End Region

	#Region " ScheduledEndDate "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ScheduledEndDateColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ScheduledEndDate 
	'''	from the ScheduledEndDate column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ScheduledEndDateColumn"></seealso>
	Public Function GetScheduledEndDateValue() As ColumnValue
		Return GetValue(TableUtils.ScheduledEndDateColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ScheduledEndDateColumn).ToDateTime()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ScheduledEndDate 
	'''	from ScheduledEndDate column as a date.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ScheduledEndDateColumn"></seealso>
	Public Function GetScheduledEndDateFieldValue() As Date
		Return GetValue(TableUtils.ScheduledEndDateColumn).ToDateTime()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.ScheduledEndDateColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetScheduledEndDateFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.ScheduledEndDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.ScheduledEndDateColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetScheduledEndDateFieldValue(ByVal val As String)
		' Text for this date column goes through SetString, not New ColumnValue, as for
		' ScheduledStartDate.
		SetString(val, TableUtils.ScheduledEndDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ScheduledEndDateColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetScheduledEndDateFieldValue(ByVal val As Date)
        ' A Date argument is wrapped as-is here, while text goes to the SetString overload.
		Setvalue(New ColumnValue(val), TableUtils.ScheduledEndDateColumn)	
	End Sub


	#End Region

	#Region " ActualStartDate "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualStartDateColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualStartDate 
	'''	from the ActualStartDate column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualStartDateColumn"></seealso>
	Public Function GetActualStartDateValue() As ColumnValue
		Return GetValue(TableUtils.ActualStartDateColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualStartDateColumn).ToDateTime()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualStartDate 
	'''	from ActualStartDate column as a date.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualStartDateColumn"></seealso>
	Public Function GetActualStartDateFieldValue() As Date
		Return GetValue(TableUtils.ActualStartDateColumn).ToDateTime()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.ActualStartDateColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetActualStartDateFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.ActualStartDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.ActualStartDateColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetActualStartDateFieldValue(ByVal val As String)
		' Text for this date column goes through SetString, not New ColumnValue, as for
		' ScheduledStartDate.
		SetString(val, TableUtils.ActualStartDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ActualStartDateColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetActualStartDateFieldValue(ByVal val As Date)
        ' A Date argument is wrapped as-is here, while text goes to the SetString overload.
		Setvalue(New ColumnValue(val), TableUtils.ActualStartDateColumn)	
	End Sub


	#End Region

	#Region " ActualEndDate "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualEndDateColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualEndDate 
	'''	from the ActualEndDate column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualEndDateColumn"></seealso>
	Public Function GetActualEndDateValue() As ColumnValue
		Return GetValue(TableUtils.ActualEndDateColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualEndDateColumn).ToDateTime()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualEndDate 
	'''	from ActualEndDate column as a date.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualEndDateColumn"></seealso>
	Public Function GetActualEndDateFieldValue() As Date
		Return GetValue(TableUtils.ActualEndDateColumn).ToDateTime()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.ActualEndDateColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetActualEndDateFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.ActualEndDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.ActualEndDateColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetActualEndDateFieldValue(ByVal val As String)
		' Text for this date column goes through SetString, not New ColumnValue, as for
		' ScheduledStartDate.
		SetString(val, TableUtils.ActualEndDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ActualEndDateColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetActualEndDateFieldValue(ByVal val As Date)
        ' A Date argument is wrapped as-is here, while text goes to the SetString overload.
		Setvalue(New ColumnValue(val), TableUtils.ActualEndDateColumn)	
	End Sub


	#End Region

	#Region " BudgetCost "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.BudgetCostColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of BudgetCost 
	'''	from the BudgetCost column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.BudgetCostColumn"></seealso>
	Public Function GetBudgetCostValue() As ColumnValue
		Return GetValue(TableUtils.BudgetCostColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.BudgetCostColumn).ToDouble()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of BudgetCost 
	'''	from BudgetCost column as a double.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.BudgetCostColumn"></seealso>
	Public Function GetBudgetCostFieldValue() as Double
		Return GetValue(TableUtils.BudgetCostColumn).ToDouble()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.BudgetCostColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetBudgetCostFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.BudgetCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.BudgetCostColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetBudgetCostFieldValue(ByVal val As string)
		' String input for the cost column goes through SetString rather than being wrapped as
		' text. So "19.99" and 19.99 reach the column by different routes.
		SetString(val, TableUtils.BudgetCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.BudgetCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetBudgetCostFieldValue(ByVal val As Double)
        ' Visual Basic picks among the Double, Decimal and Long overloads by argument type. An
        ' Integer such as 250 resolves to the Long overload, a literal such as 19.99D to the
        ' Decimal one, and a plain 19.99 to this one. Changing or removing an overload can
        ' silently reroute existing callers to a different conversion.
		Setvalue(New ColumnValue(val), TableUtils.BudgetCostColumn)	
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.BudgetCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetBudgetCostFieldValue(ByVal val As decimal)
        ' A Decimal argument lands here and is wrapped as a Decimal, so no binary rounding happens
        ' before the ColumnValue is built. Callers that pass BudgetCost as a Decimal depend on
        ' this overload staying.
		Setvalue(New ColumnValue(val), TableUtils.BudgetCostColumn)	
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.BudgetCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetBudgetCostFieldValue(ByVal val As long)
        ' Integer, Short and Byte arguments widen to Long and land here rather than on the Double
        ' or Decimal overload. The whole number is wrapped as given, for example 1200 stays 1200.
		Setvalue(New ColumnValue(val), TableUtils.BudgetCostColumn)	
	End Sub


	#End Region

	#Region " ActualCost "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualCostColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualCost 
	'''	from the ActualCost column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualCostColumn"></seealso>
	Public Function GetActualCostValue() As ColumnValue
		Return GetValue(TableUtils.ActualCostColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.ActualCostColumn).ToDouble()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of ActualCost 
	'''	from ActualCost column as a double.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.ActualCostColumn"></seealso>
	Public Function GetActualCostFieldValue() as Double
		Return GetValue(TableUtils.ActualCostColumn).ToDouble()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.ActualCostColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetActualCostFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.ActualCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetString(TrainingEventsView.ActualCostColumn, val).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field value with String input and validation.
	''' </remarks>
	Public Sub SetActualCostFieldValue(ByVal val As string)
		' String input for this cost column goes through SetString, as for BudgetCost.
		SetString(val, TableUtils.ActualCostColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ActualCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetActualCostFieldValue(ByVal val As Double)
        ' Same overload rule as BudgetCost. A plain 19.99 resolves here, 19.99D goes to the
        ' Decimal overload, and 250 goes to the Long overload.
		Setvalue(New ColumnValue(val), TableUtils.ActualCostColumn)	
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ActualCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetActualCostFieldValue(ByVal val As decimal)
        ' Decimal arguments are wrapped as Decimal here, with no widening to Double on the way in.
		Setvalue(New ColumnValue(val), TableUtils.ActualCostColumn)	
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.ActualCostColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetActualCostFieldValue(ByVal val As long)
        ' Whole-number arguments of Integer width or narrower resolve to this Long overload.
		Setvalue(New ColumnValue(val), TableUtils.ActualCostColumn)	
	End Sub


	#End Region

	#Region " InstructorName "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.InstructorNameColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of InstructorName 
	'''	from the InstructorName column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.InstructorNameColumn"></seealso>
	Public Function GetInstructorNameValue() As ColumnValue
		Return GetValue(TableUtils.InstructorNameColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.InstructorNameColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of InstructorName 
	'''	from InstructorName column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.InstructorNameColumn"></seealso>
	Public Function GetInstructorNameFieldValue() As String
		Return GetValue(TableUtils.InstructorNameColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.InstructorNameColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetInstructorNameFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.InstructorNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.InstructorNameColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetInstructorNameFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.InstructorNameColumn)	
	End Sub


	#End Region

	#Region " CourseName "

	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CourseNameColumn)
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of CourseName 
	'''	from the CourseName column.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CourseNameColumn"></seealso>
	Public Function GetCourseNameValue() As ColumnValue
		Return GetValue(TableUtils.CourseNameColumn)
	End Function


	''' <summary>
	'''	This is a convenience method.  It is functionally
	'''	equivalent to the expression GetValue(TrainingEventsView.CourseNameColumn).ToString()
	''' </summary>
	''' <remarks>
	'''	Use this method to obtain the data item of CourseName 
	'''	from CourseName column as a string.  
	''' </remarks>
	''' <seealso cref="TrainingEventsView.CourseNameColumn"></seealso>
	Public Function GetCourseNameFieldValue() As String
		Return GetValue(TableUtils.CourseNameColumn).ToString()
	End Function

  	''' <summary>
  	''' This is a convenience method.  It is functionally 
  	''' equivalent to the expression SetValue(TrainingEventsView.CourseNameColumn, val)
  	''' </summary>
  	''' <remarks>
  	''' Use this method to change the field.
  	''' </remarks>
	Public Sub SetCourseNameFieldValue(ByVal val As ColumnValue)
		Setvalue(val, TableUtils.CourseNameColumn)
	End Sub

	''' <summary>
	''' This is a convenience method.  It is functionally equivalent
	''' to the expression SetValue(TrainingEventsView.CourseNameColumn, new ColumnValue(val)).
	''' </summary>
	''' <remarks>
	''' Use this method to change the field.
	''' </remarks>
	Public Sub SetCourseNameFieldValue(ByVal val As String)
		Setvalue(New ColumnValue(val), TableUtils.CourseNameColumn)	
	End Sub


	#End Region

	#End Region

	#Region " Convenience methods to get field names "

	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column EventNo
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property EventNo() As String
		Get
			' Reads the same column as GetEventNoFieldValue and returns the same string.
			Return GetValue(TableUtils.EventNoColumn).ToString()
		End Get

		Set(ByVal val As String)
			' Same effect as calling SetEventNoFieldValue with a String. The value is wrapped
			' unchanged, without a SetString step.
			SetValue(New ColumnValue(val), TableUtils.EventNoColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column EventTitle
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property EventTitle() As String
		Get
			Return GetValue(TableUtils.EventTitleColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.EventTitleColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column EventTypeCode
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property EventTypeCode() As String
		Get
			Return GetValue(TableUtils.EventTypeCodeColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.EventTypeCodeColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column TypeDescription
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property TypeDescription() As String
		Get
			Return GetValue(TableUtils.TypeDescriptionColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.TypeDescriptionColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column Category
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property Category() As String
		Get
			Return GetValue(TableUtils.CategoryColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column CourseCode
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property CourseCode() As String
		Get
			Return GetValue(TableUtils.CourseCodeColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CourseCodeColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column InstructorCode
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property InstructorCode() As String
		Get
			Return GetValue(TableUtils.InstructorCodeColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.InstructorCodeColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column RefStandard
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property RefStandard() As String
		Get
			Return GetValue(TableUtils.RefStandardColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.RefStandardColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column RefAudit
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property RefAudit() As String
		Get
			Return GetValue(TableUtils.RefAuditColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.RefAuditColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column Status
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property Status() As String
		Get
			Return GetValue(TableUtils.StatusColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.StatusColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column ScheduledStartDate
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property ScheduledStartDate() As Date
		Get
			' Reads through ToDateTime, the same as GetScheduledStartDateFieldValue.
			Return GetValue(TableUtils.ScheduledStartDateColumn).ToDateTime()
		End Get

		Set(ByVal val As Date)
			' Date is a value type, so assigning Nothing to this property hands the setter
			' Date.MinValue, 1 January 0001, which is then wrapped like any other date. This
			' property cannot express an empty field by itself; the ColumnValue overload of
			' SetScheduledStartDateFieldValue accepts a wrapper built some other way.
			SetValue(New ColumnValue(val), TableUtils.ScheduledStartDateColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column ScheduledEndDate
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property ScheduledEndDate() As Date
		Get
			Return GetValue(TableUtils.ScheduledEndDateColumn).ToDateTime()
		End Get

		Set(ByVal val As Date)
			' Assigning Nothing here gives Date.MinValue, for the same value-type reason as
			' ScheduledStartDate.
			SetValue(New ColumnValue(val), TableUtils.ScheduledEndDateColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column ActualStartDate
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property ActualStartDate() As Date
		Get
			Return GetValue(TableUtils.ActualStartDateColumn).ToDateTime()
		End Get

		Set(ByVal val As Date)
			' Nothing assigned to this property arrives as Date.MinValue, as for the other date
			' properties.
			SetValue(New ColumnValue(val), TableUtils.ActualStartDateColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column ActualEndDate
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property ActualEndDate() As Date
		Get
			Return GetValue(TableUtils.ActualEndDateColumn).ToDateTime()
		End Get

		Set(ByVal val As Date)
			' Nothing assigned to this property arrives as Date.MinValue, as for the other date
			' properties.
			SetValue(New ColumnValue(val), TableUtils.ActualEndDateColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column BudgetCost
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property BudgetCost() As Double
		Get
			Return GetValue(TableUtils.BudgetCostColumn).ToDouble()
		End Get

		Set(ByVal val As Double)
			' Because this setter takes a Double, a Decimal assigned to BudgetCost is widened to
			' Double before it is wrapped. For example, 19.99D becomes the nearest binary double.
			' To hand the column the Decimal itself, call SetBudgetCostFieldValue(Decimal)
			' instead.
			SetValue(New ColumnValue(val), TableUtils.BudgetCostColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column ActualCost
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property ActualCost() As Double
		Get
			' Same as BudgetCost: the amount is returned as a Double, and GetActualCostValue gives
			' the unconverted ColumnValue.
			Return GetValue(TableUtils.ActualCostColumn).ToDouble()
		End Get

		Set(ByVal val As Double)
			' As with BudgetCost, a Decimal assigned through this property is widened to Double
			' first. SetActualCostFieldValue(Decimal) wraps the Decimal without that step.
			SetValue(New ColumnValue(val), TableUtils.ActualCostColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column InstructorName
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property InstructorName() As String
		Get
			Return GetValue(TableUtils.InstructorNameColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.InstructorNameColumn)
		End Set
	End Property


	''' <summary>
	''' This is a convenience property that provides direct access to the value
	''' of the record's field corresponding to the column CourseName
	''' </summary>
	''' <remarks>
	''' This property provides direct read and write access to the field through
	''' an instance of the <see cref="TrainingEventsRecord"></see> class.
	''' </remarks>
	Public Property CourseName() As String
		Get
			Return GetValue(TableUtils.CourseNameColumn).ToString()
		End Get

		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CourseNameColumn)
		End Set
	End Property


	#End Region

End Class

#Region " class TrainingEventsRecord "

''' <summary>
''' An instance of this class is used to get or set values of records
''' from or to the underlying database table or view, <c>Training_Events.</c>
''' </summary>
''' <remarks>
''' This class may be instantiated directly, but it is usually more convenient to use the
''' methods in the <see cref="TrainingEventsView"></see> class to read an instance from
''' the database.
''' This class contains a property for each of the columns of the <c>Training_Events</c>
''' table or view, with the appropriate type based on the type of the column in the underlying database.
''' </remarks>
''' <seealso cref="TrainingEventsView"></seealso>
''' <seealso cref="BaseTrainingEventsRecord"></seealso>
<Serializable()> Public Class TrainingEventsRecord
	Inherits BaseTrainingEventsRecord

	#Region " Constructors "

	''' <exclude/>
	Public Sub New()
		' The base constructors are Protected, so this public constructor is the way outside code
		' creates a record directly. It takes the parameterless base path, with the shared view
		' and no source record.
		MyBase.new()
	End Sub


	#End Region

End Class


#End Region 

End Namespace
