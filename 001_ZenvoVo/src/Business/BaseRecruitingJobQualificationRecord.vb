Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business


''' <summary>
''' Record for one row of the job-qualification table. Every field reads and writes through
''' TableUtils, the shared RecruitingJobQualificationTable instance.
''' </summary>
Public Class BaseRecruitingJobQualificationRecord
	Inherits PrimaryKeyRecord
	
#Region " Class Constructor "

	''' <summary>
	''' Binds a new, empty record to the table schema held in TableUtils.
	''' </summary>
	Protected Sub New()
		' TableUtils is a Shared field, so its initializer has already run by the time any
		' instance constructor reaches this call.
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this typed record from an existing PrimaryKeyRecord, using the same table schema.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' Return the value associated with the column: JobCode
	''' </summary>
	Public Function GetJobCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.JobCodeColumn)
	
	End Function
	
	''' <summary>
	''' Return the value associated with the column: JobCode
	''' </summary>
	Public Function GetJobCodeFieldValue() As String
			
		Return MyBase.GetValue(TableUtils.JobCodeColumn).ToString()
	
	End Function
	
	''' <summary>
	''' Set the value of the column with: JobCode
	''' </summary>
	Public Sub SetJobCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.JobCodeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: JobCode
	''' </summary>
	Public Sub SetJobCodeFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
	End Sub

	''' <summary>
	''' Return the value associated with the column: QualificationCode
	''' </summary>
	Public Function GetQualificationCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.QualificationCodeColumn)
	
	End Function
	
	''' <summary>
	''' Return the value associated with the column: QualificationCode
	''' </summary>
	Public Function GetQualificationCodeFieldValue() As String
			
		Return MyBase.GetValue(TableUtils.QualificationCodeColumn).ToString()
	
	End Function
	
	''' <summary>
	''' Set the value of the column with: QualificationCode
	''' </summary>
	Public Sub SetQualificationCodeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.QualificationCodeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: QualificationCode
	''' </summary>
	Public Sub SetQualificationCodeFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.QualificationCodeColumn)
	End Sub

	''' <summary>
	''' Return the value associated with the column: Degree
	''' </summary>
	Public Function GetDegreeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.DegreeColumn)
	
	End Function
	
	''' <summary>
	''' Return the value associated with the column: Degree
	''' </summary>
	Public Function GetDegreeFieldValue() As Short 
			
		' Degree always reads back as a 16-bit Short. The Double, Decimal and Long setters below
		' pass their value through without narrowing, so a stored value outside -32768..32767
		' cannot come back unchanged here.
		Return MyBase.GetValue(TableUtils.DegreeColumn).ToInt16()
	
	End Function
	
	''' <summary>
	''' Set the value of the column with: Degree
	''' </summary>
	Public Sub SetDegreeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.DegreeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: Degree
	''' </summary>
	Public Sub SetDegreeFieldValue(ByVal val As String)
		' This overload, unlike the others, hands the raw text to SetString. Turning the text into
		' a number is left to the base class.
		MyBase.SetString(val, TableUtils.DegreeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: Degree
	''' </summary>
	Public Sub SetDegreeFieldValue(ByVal val As Double)
		MyBase.SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: Degree
	''' </summary>
	Public Sub SetDegreeFieldValue(ByVal val As Decimal)
		MyBase.SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

	''' <summary>
	''' Set the value of the column with: Degree
	''' </summary>
	Public Sub SetDegreeFieldValue(ByVal val As Long)
		MyBase.SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

#End Region

#Region "Convenience properties to get/set values of fields"

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field JobCode
	''' </summary>
	Public Property JobCode As String
		Get 
		
			Return MyBase.GetValue(TableUtils.JobCodeColumn).ToString()
			
	
		End Get
		Set (value As String) 
			MyBase.SetValue(New ColumnValue(value), TableUtils.JobCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field QualificationCode
	''' </summary>
	Public Property QualificationCode As String
		Get 
		
			Return MyBase.GetValue(TableUtils.QualificationCodeColumn).ToString()
			
	
		End Get
		Set (value As String) 
			MyBase.SetValue(New ColumnValue(value), TableUtils.QualificationCodeColumn)
		End Set
	End Property
		
	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Degree
	''' </summary>
	Public Property Degree As Short
		Get 
		
			Return MyBase.GetValue(TableUtils.DegreeColumn).ToInt16()
			
	
		End Get
		Set (value As Short) 
			MyBase.SetValue(New ColumnValue(value), TableUtils.DegreeColumn)
		End Set
	End Property
		
#End Region

	''' <summary>
	''' Created once per application domain and shared by every record of this class.
	''' </summary>
	Public Shared ReadOnly TableUtils As RecruitingJobQualificationTable = RecruitingJobQualificationTable.Instance

End Class

End Namespace
