Option Strict On
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business
  
    '/ <summary>
    '/ The generated superclass for the ApplicantEducationRecord class.
    '/ </summary>
    '/ <remarks>
    '/ This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    '/ use the methods of the <see cref="ApplicantEducationTable"/> class.
    '/ </remarks>
    '/ <seealso cref="ApplicantEducationTable"/>

    Public Class BaseApplicantEducationRecord
        Inherits PrimaryKeyRecord
        
        ''' <summary>
        ''' This is the shared table instance. Every getter and setter below finds its column
        ''' through it, so this class depends on that table's column definitions.
        ''' </summary>
        Public Shared ReadOnly TableUtils As ApplicantEducationTable = ApplicantEducationTable.Instance

	    '/ <summary>
	    '/ Constructor for the record wrapper, which holds the coresponding record data.
	    '/ </summary>
	    '/ <remarks> Do not create new records directly, use the AddNewRecord function in the table wrapper.
	    '/  Do not set bNew to false
        '/ </remarks>
        Protected Sub New()
            ' A new record is bound to the shared table instance. The doc comment says new records
            ' should come from the table class.
            MyBase.New(BaseApplicantEducationRecord.TableUtils)
        End Sub
		
		'/ <summary>
        '/ Special constructor used when retrieving or copying an instance of this class.
        '/ </summary>
		Protected Sub New(ByVal record As PrimaryKeyRecord)
            ' A retrieved or copied record keeps its values and is bound to the same table
            ' instance.
            MyBase.New(record, BaseApplicantEducationRecord.TableUtils)
        End Sub

		#Region "Convenience methods to get/set values of fields"

		'/ <summary>
		'/ This is a convenience method that provides direct access to the value of the associated field. It
		'/ returns a reference to the ColumnValue object stored in this record's values collection corresponding
		'/ to the Column referenced by the static '<i>TableName</i>.ID0 Column.  You can use the returned value
		'/ to determine if the field is null before extracting the data with GetID0FieldValue().
		'/ </summary>
		'/ <seealso cref="ApplicantEducationTable.ID0Column"/>
        Public Function GetID0Value() As ColumnValue
            ' Returns the ColumnValue wrapper itself, so a null field can be checked before
            ' calling GetID0FieldValue.
            Return Me.GetValue(TableUtils.ID0Column)
        End Function

		'/ <summary>
        '/ This is a convenience method you can use to get the field data directly.
		'/ </summary>
        Public Function GetID0FieldValue() As Int32
            ' The value is converted with ToInt32. For a field that may be null, check GetID0Value
            ' first.
            Return Me.GetValue(TableUtils.ID0Column).ToInt32()
		End Function
		
		'/ <summary>
		'/ This method allows you to set the value of the associated field to a desired value.
		'/ </summary>
		'/ <param name="val">Value to set the field to.</param>
		'/ <remarks>
		'/ If the value is not legal, throws a ArgumentNullException.
		'/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
		Public Sub SetID0FieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.ID0Column)
        End Sub

        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetID0FieldValue(ByVal val As String)
            ' The String overload goes through SetString, which parses the text according to the
            ' column type. The numeric overloads below wrap the value in a ColumnValue directly.
            Me.SetString(val, TableUtils.ID0Column)
        End Sub
        
        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetID0FieldValue(ByVal val As Double)
            ' Converting the Double to the int ID column is left to SetValue; this overload does
            ' no rounding or range check.
            Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
        End Sub
		
		'/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetID0FieldValue(ByVal val As Decimal)
            Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
        End Sub
		
		'/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetID0FieldValue(ByVal val As Long)
            Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
        End Sub
		
		'/ <summary>
		'/ This is a convenience method that provides direct access to the value of the associated field. It
		'/ returns a reference to the ColumnValue object stored in this record's values collection corresponding
		'/ to the Column referenced by the static '<i>TableName</i>.Date1 Column.  You can use the returned value
		'/ to determine if the field is null before extracting the data with GetDate1FieldValue().
		'/ </summary>
		'/ <seealso cref="ApplicantEducationTable.Date1Column"/>
        Public Function GetDate1Value() As ColumnValue
            Return Me.GetValue(TableUtils.Date1Column)
        End Function

		'/ <summary>
        '/ This is a convenience method you can use to get the field data directly.
		'/ </summary>
        Public Function GetDate1FieldValue() As DateTime
            Return Me.GetValue(TableUtils.Date1Column).ToDateTime()
		End Function
		
		'/ <summary>
		'/ This method allows you to set the value of the associated field to a desired value.
		'/ </summary>
		'/ <param name="val">Value to set the field to.</param>
		'/ <remarks>
		'/ If the value is not legal, throws a ArgumentNullException.
		'/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
		Public Sub SetDate1FieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.Date1Column)
        End Sub

        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetDate1FieldValue(ByVal val As String)
            ' The text is parsed as a date by SetString. The DateTime overload below needs no
            ' parsing.
            Me.SetString(val, TableUtils.Date1Column)
        End Sub
        
        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetDate1FieldValue(ByVal val As DateTime)
            Me.SetValue(New ColumnValue(val), TableUtils.Date1Column)
        End Sub
		
		'/ <summary>
		'/ This is a convenience method that provides direct access to the value of the associated field. It
		'/ returns a reference to the ColumnValue object stored in this record's values collection corresponding
		'/ to the Column referenced by the static '<i>TableName</i>.Date2 Column.  You can use the returned value
		'/ to determine if the field is null before extracting the data with GetDate2FieldValue().
		'/ </summary>
		'/ <seealso cref="ApplicantEducationTable.Date2Column"/>
        Public Function GetDate2Value() As ColumnValue
            Return Me.GetValue(TableUtils.Date2Column)
        End Function

		'/ <summary>
        '/ This is a convenience method you can use to get the field data directly.
		'/ </summary>
        Public Function GetDate2FieldValue() As DateTime
            Return Me.GetValue(TableUtils.Date2Column).ToDateTime()
		End Function
		
		'/ <summary>
		'/ This method allows you to set the value of the associated field to a desired value.
		'/ </summary>
		'/ <param name="val">Value to set the field to.</param>
		'/ <remarks>
		'/ If the value is not legal, throws a ArgumentNullException.
		'/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
		Public Sub SetDate2FieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.Date2Column)
        End Sub

        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetDate2FieldValue(ByVal val As String)
            ' Same parsing path as SetDate1FieldValue(String), applied to Date2.
            Me.SetString(val, TableUtils.Date2Column)
        End Sub
        
        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentNullException.
        '/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
        Public Sub SetDate2FieldValue(ByVal val As DateTime)
            Me.SetValue(New ColumnValue(val), TableUtils.Date2Column)
        End Sub
		
		'/ <summary>
		'/ This is a convenience method that provides direct access to the value of the associated field. It
		'/ returns a reference to the ColumnValue object stored in this record's values collection corresponding
		'/ to the Column referenced by the static '<i>TableName</i>.Education Column.  You can use the returned value
		'/ to determine if the field is null before extracting the data with GetEducationFieldValue().
		'/ </summary>
		'/ <seealso cref="ApplicantEducationTable.EducationColumn"/>
        Public Function GetEducationValue() As ColumnValue
            Return Me.GetValue(TableUtils.EducationColumn)
        End Function

		'/ <summary>
        '/ This is a convenience method you can use to get the field data directly.
		'/ </summary>
        Public Function GetEducationFieldValue() As String
            ' Returns the field's value as a string through ColumnValue.ToString.
            Return Me.GetValue(TableUtils.EducationColumn).ToString()
		End Function
		
		'/ <summary>
		'/ This method allows you to set the value of the associated field to a desired value.
		'/ </summary>
		'/ <param name="val">Value to set the field to.</param>
		'/ <remarks>
		'/ If the value is not legal, throws a ArgumentOutOfRangeException.
		'/ </remarks>
        '/ <exception cref="ArgumentOutOfRangeException">Cannot set the field to an illegal value.</exception>
        Public Sub SetEducationFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.EducationColumn)
        End Sub

        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentOutOfRangeException.
        '/ </remarks>
        '/ <exception cref="ArgumentOutOfRangeException">Cannot set the field to an illegal value.</exception>
        Public Sub SetEducationFieldValue(ByVal val As String)
            ' Unlike the ID0 and date String setters, this wraps the text in a ColumnValue
            ' directly instead of calling SetString.
            Me.SetValue(New ColumnValue(val), TableUtils.EducationColumn)
        End Sub        

		'/ <summary>
		'/ This is a convenience method that provides direct access to the value of the associated field. It
		'/ returns a reference to the ColumnValue object stored in this record's values collection corresponding
		'/ to the Column referenced by the static '<i>TableName</i>.Explanation Column.  You can use the returned value
		'/ to determine if the field is null before extracting the data with GetExplanationFieldValue().
		'/ </summary>
		'/ <seealso cref="ApplicantEducationTable.ExplanationColumn"/>
        Public Function GetExplanationValue() As ColumnValue
            Return Me.GetValue(TableUtils.ExplanationColumn)
        End Function

		'/ <summary>
        '/ This is a convenience method you can use to get the field data directly.
		'/ </summary>
        Public Function GetExplanationFieldValue() As String
            Return Me.GetValue(TableUtils.ExplanationColumn).ToString()
		End Function
		
		'/ <summary>
		'/ This method allows you to set the value of the associated field to a desired value.
		'/ </summary>
		'/ <param name="val">Value to set the field to.</param>
		'/ <remarks>
		'/ If the value is not legal, throws a ArgumentNullException.
		'/ </remarks>
        '/ <exception cref="ArgumentNullException">Cannot set the field to an illegal value.</exception>
		Public Sub SetExplanationFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.ExplanationColumn)
        End Sub

        '/ <summary>
        '/ This method allows you to set the value of the associated field to a desired value.
        '/ </summary>
        '/ <param name="val">Value to set the field to.</param>
        '/ <remarks>
        '/ If the value is not legal, throws a ArgumentOutOfRangeException.
        '/ </remarks>
        '/ <exception cref="ArgumentOutOfRangeException">Cannot set the field to an illegal value.</exception>
        Public Sub SetExplanationFieldValue(ByVal val As String)
            ' Same direct wrapping as SetEducationFieldValue(String). The text is not passed
            ' through SetString.
            Me.SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
        End Sub        

        #End Region

  #Region "Convenience properties to get/set field values"
        
        '/ <summary>
        '/ This property provides direct access to the value of the associated field. It
        '/ returns the value as a Int32
        '/ </summary>
        '/ <remarks>
        '/ If the field is set to null or if the field does not admit the value
        '/ is legal, throws a ArgumentNullException or ArgumentOutOfRangeException.
        '/ </remarks>
        Public Property ID0 As Int32 
            Get
                ' Reads the same value as GetID0FieldValue. Only Int32 values can be assigned
                ' through this property.
                Return Me.GetValue(TableUtils.ID0Column).ToInt32()
            End Get
            Set(ByVal val As Int32)
                Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
            End Set
        End Property
        
        '/ <summary>
        '/ This property provides direct access to the value of the associated field. It
        '/ returns the value as a DateTime
        '/ </summary>
        '/ <remarks>
        '/ If the field is set to null or if the field does not admit the value
        '/ is legal, throws a ArgumentNullException or ArgumentOutOfRangeException.
        '/ </remarks>
        Public Property Date1 As DateTime 
            Get
                ' Same conversion as GetDate1FieldValue. For a field that may be null, check
                ' GetDate1Value first.
                Return Me.GetValue(TableUtils.Date1Column).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                Me.SetValue(New ColumnValue(val), TableUtils.Date1Column)
            End Set
        End Property
        
        '/ <summary>
        '/ This property provides direct access to the value of the associated field. It
        '/ returns the value as a DateTime
        '/ </summary>
        '/ <remarks>
        '/ If the field is set to null or if the field does not admit the value
        '/ is legal, throws a ArgumentNullException or ArgumentOutOfRangeException.
        '/ </remarks>
        Public Property Date2 As DateTime 
            Get
                Return Me.GetValue(TableUtils.Date2Column).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                Me.SetValue(New ColumnValue(val), TableUtils.Date2Column)
            End Set
        End Property
        
        '/ <summary>
        '/ This property provides direct access to the value of the associated field. It
        '/ returns the value as a String
        '/ </summary>
        '/ <remarks>
        '/ If the field is set to null or if the field does not admit the value
        '/ is legal, throws a ArgumentNullException or ArgumentOutOfRangeException.
        '/ </remarks>
        Public Property Education As String 
            Get
                Return Me.GetValue(TableUtils.EducationColumn).ToString()
            End Get
            Set(ByVal val As String)
                ' Same direct ColumnValue wrapping as SetEducationFieldValue(String).
                Me.SetValue(New ColumnValue(val), TableUtils.EducationColumn)
            End Set
        End Property
        
        '/ <summary>
        '/ This property provides direct access to the value of the associated field. It
        '/ returns the value as a String
        '/ </summary>
        '/ <remarks>
        '/ If the field is set to null or if the field does not admit the value
        '/ is legal, throws a ArgumentNullException or ArgumentOutOfRangeException.
        '/ </remarks>
        Public Property Explanation As String 
            Get
                Return Me.GetValue(TableUtils.ExplanationColumn).ToString()
            End Get
            Set(ByVal val As String)
                Me.SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
            End Set
        End Property
        

#End Region

            
    End Class

End Namespace
