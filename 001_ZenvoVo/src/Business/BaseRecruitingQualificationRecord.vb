Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Imports ZenvoVo.Business
Imports ZenvoVo.Data

Namespace Business


    ''' <summary>
    ''' The generated superclass for the <see cref="RecruitingQualificationRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the
    ''' methods of the <see cref="RecruitingQualificationTable"></see> class.
    ''' </remarks>
    ''' <seealso cref="RecruitingQualificationTable"></seealso>
    ''' <seealso cref="RecruitingQualificationRecord"></seealso>

    Public Class BaseRecruitingQualificationRecord
        Inherits PrimaryKeyRecord


#Region "Convenience methods to get/set values of columns"

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.  It
        ''' returns a typed value - see the database schema for the data type.
        ''' </summary>

        Public Function GetQualificationCodeValue() As BaseClasses.Data.ColumnValue
            ' All accessors reach the column through TableUtils, the shared table instance. They
            ' therefore use the same ColumnList positions as the table class.
            Return Me.GetValue(TableUtils.QualificationCodeColumn)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Function GetQualificationCodeFieldValue() As String

            ' Returns the value as text through ToString. Use GetQualificationCodeValue when the
            ' typed ColumnValue is needed.
            Return Me.GetValue(TableUtils.QualificationCodeColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Sub SetQualificationCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            ' Stores the given ColumnValue as it is, without conversion.
            Me.SetValue(val, TableUtils.QualificationCodeColumn)
        End Sub

        Public Sub SetQualificationCodeFieldValue(ByVal val As String)
            ' The string is wrapped in a new ColumnValue. This overload and the QualificationCode
            ' property setter write the column the same way.
            Me.SetValue(New ColumnValue(val), TableUtils.QualificationCodeColumn)
        End Sub


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.  It
        ''' returns a typed value - see the database schema for the data type.
        ''' </summary>

        Public Function GetQualificationNameValue() As BaseClasses.Data.ColumnValue
            ' Same pattern as the code accessors, for column 1 of the table definition.
            Return Me.GetValue(TableUtils.QualificationNameColumn)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Function GetQualificationNameFieldValue() As String

            Return Me.GetValue(TableUtils.QualificationNameColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Sub SetQualificationNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.QualificationNameColumn)
        End Sub

        Public Sub SetQualificationNameFieldValue(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.QualificationNameColumn)
        End Sub


        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.  It
        ''' returns a typed value - see the database schema for the data type.
        ''' </summary>

        Public Function GetNotesValue() As BaseClasses.Data.ColumnValue
            ' Notes is a CLOB column, but these accessors still read and write it as a string.
            Return Me.GetValue(TableUtils.NotesColumn)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Function GetNotesFieldValue() As String

            Return Me.GetValue(TableUtils.NotesColumn).ToString()

        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated column.
        ''' </summary>

        Public Sub SetNotesFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.NotesColumn)
        End Sub

        Public Sub SetNotesFieldValue(ByVal val As String)
            Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
        End Sub


#End Region

#Region "Convenience properties to get/set values of columns"

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated column.
        ''' </summary>

        Public Property QualificationCode As String
            Get
                ' The property reads and writes the same column as the Get and Set field value
                ' methods, so either form may be used.
                Return Me.GetValue(TableUtils.QualificationCodeColumn).ToString()
            End Get
            Set (ByVal val As String)
                Me.SetValue(New ColumnValue(val), TableUtils.QualificationCodeColumn)
            End Set
        End Property

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated column.
        ''' </summary>

        Public Property QualificationName As String
            Get
                Return Me.GetValue(TableUtils.QualificationNameColumn).ToString()
            End Get
            Set (ByVal val As String)
                Me.SetValue(New ColumnValue(val), TableUtils.QualificationNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated column.
        ''' </summary>

        Public Property Notes As String
            Get
                Return Me.GetValue(TableUtils.NotesColumn).ToString()
            End Get
            Set (ByVal val As String)
                Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
            End Set
        End Property


#End Region

#Region "Shared Column References"

        ''' <summary>
        ''' Shared table utility class for this record
        ''' </summary>
        
        Public Shared ReadOnly TableUtils As RecruitingQualificationTable = RecruitingQualificationTable.Instance
        
		
#End Region

#Region "Constructors"

        ''' <summary>
        ''' Creates a new record and marks it as new.  All values are populated with their default values,
        ''' if one exists.
        ''' 
        '''Note that calling the Create() method on a brand new record won't do anything, because the system
        '''can't distinguish it from a record that was just loaded.  To insert a new record into the database,
        '''use <see cref="RecruitingQualificationTable.CreateRecord()"></see>.
        '''
        '''Also note that the recommended method for creating new records is to call the NewRecord() method on the 
        ''' record's parent Table object.
        ''' </summary>
        ''' <seealso cref="RecruitingQualificationTable.CreateRecord()"></seealso>
        ''' <seealso cref="RecruitingQualificationTable.NewRecord"></seealso>
        ''' <seealso cref="BaseClasses.Data.BaseTable.CreateRecord"></seealso>
        Protected Sub New()
            ' TableUtils is a shared read-only field, so it is initialized before the first record
            ' is constructed. Every record is bound to that same table instance.
            MyBase.New(TableUtils)
        End Sub

        ''' <summary>
        ''' Creates a new record using the values of a given record.  The new record is marked as new and must be
        ''' inserted into the database using the Create() method on the record.
        ''' 
        ''' Note that calling the Create() method to do the insertion is different from calling the
        ''' Save() method - as with all new records, Save() will ignore it.
        '''
        ''' Also note that the recommended method for creating new records is to call the NewRecord() method on the Table
        ''' object.
        ''' </summary>
        ''' <seealso cref="RecruitingQualificationTable.CreateRecord()"></seealso>
        ''' <seealso cref="RecruitingQualificationTable.NewRecord()"></seealso>
        ''' <seealso cref="BaseClasses.Data.BaseTable.CreateRecord"></seealso>
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            ' Builds a record from an existing one and binds it to the same shared table instance
            ' as the default constructor does.
            MyBase.New(record, TableUtils)
        End Sub

#End Region

    End Class

End Namespace
