Imports BaseClasses.Data

namespace Business
  
  ''' <summary>
  ''' This is the record for the supplier tree table. Every accessor reads and writes through the
  ''' column objects of the shared TableUtils.
  ''' </summary>
  Public Class BaseSupplierTreeRecord
          Inherits PrimaryKeyRecord

    ''' <summary>
    ''' The constructors are protected, so records are created through a derived class.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Wraps an existing record but binds it to this table's column definitions.
    ''' </summary>
    Protected Sub New(record As PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

    ''' <summary>
    ''' Retrieves the value from the record for the ID0 field.
    ''' </summary>      
    Public Function GetID0Value() As ColumnValue
      Return MyBase.GetValue(TableUtils.ID0Column)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the ID0 field as a <see cref="System.Int32"></see> value.
    ''' </summary>
    Public Function GetID0FieldValue() As Int32
      ' The typed getter always returns an Int32 and cannot express an empty field. Use
      ' GetID0Value when the column may be empty.
      Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the PARENT_ID field.
    ''' </summary>      
    Public Function GetPARENT_IDValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.PARENT_IDColumn)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the PARENT_ID field as a <see cref="System.Int32"></see> value.
    ''' </summary>
    Public Function GetPARENT_IDFieldValue() As Int32
      ' The same rule applies to PARENT_ID: test the ColumnValue form when a record may have no
      ' parent value.
      Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
    End Function  

    ''' <summary>
    ''' Sets the value on the record for the PARENT_ID field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetPARENT_IDFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
      MyBase.SetValue(val, TableUtils.PARENT_IDColumn)
    End Sub

    ''' <summary>
    ''' Sets the value on the record for the PARENT_ID field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetPARENT_IDFieldValue(ByVal val As String)
      ' A string goes through SetString rather than a ColumnValue, so the base record converts the
      ' text for the numeric column. The Category, Owner and Note string setters store their text
      ' as a ColumnValue directly.
      MyBase.SetString(val, TableUtils.PARENT_IDColumn)
    End Sub

    ''' <summary>
    ''' Sets the value on the record for the PARENT_ID field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetPARENT_IDFieldValue(ByVal val As Double)
      ' The Double, Decimal and Long overloads accept wider types than the Int32 that PARENT_ID
      ' returns. Whatever is stored here is read back through ToInt32.
      MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub 

    ''' <summary>
    ''' Sets the value on the record for the PARENT_ID field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetPARENT_IDFieldValue(ByVal val As Decimal)
      MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub 

    ''' <summary>
    ''' Sets the value on the record for the PARENT_ID field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetPARENT_IDFieldValue(ByVal val As Long)
      MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub 

    ''' <summary>
    ''' Retrieves the value from the record for the Category field.
    ''' </summary>      
    Public Function GetCategoryValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.CategoryColumn)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the Category field as a <see cref="System.String"></see> value.
    ''' </summary>
    Public Function GetCategoryFieldValue() As String
      Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
    End Function  

    ''' <summary>
    ''' Sets the value on the record for the Category field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetCategoryFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
      MyBase.SetValue(val, TableUtils.CategoryColumn)
    End Sub


    ''' <summary>
    ''' Sets the value on the record for the Category field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetCategoryFieldValue(ByVal val As String)
      ' The text is wrapped as given, with no conversion step.
      MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
    End Sub 


    ''' <summary>
    ''' Retrieves the value from the record for the Owner field.
    ''' </summary>      
    Public Function GetOwnerValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.OwnerColumn)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the Owner field as a <see cref="System.String"></see> value.
    ''' </summary>
    Public Function GetOwnerFieldValue() As String
      Return MyBase.GetValue(TableUtils.OwnerColumn).ToString()
    End Function  

    ''' <summary>
    ''' Sets the value on the record for the Owner field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetOwnerFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
      MyBase.SetValue(val, TableUtils.OwnerColumn)
    End Sub


    ''' <summary>
    ''' Sets the value on the record for the Owner field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetOwnerFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
    End Sub 


    ''' <summary>
    ''' Retrieves the value from the record for the Created field.
    ''' </summary>      
    Public Function GetCreatedValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.CreatedColumn)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the Created field as a <see cref="System.DateTime"></see> value.
    ''' </summary>
    Public Function GetCreatedFieldValue() As DateTime
      ' DateTime is a value type, so this getter cannot signal an empty Created field. Check
      ' GetCreatedValue first.
      Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
    End Function  

    ''' <summary>
    ''' Sets the value on the record for the Created field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetCreatedFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
      MyBase.SetValue(val, TableUtils.CreatedColumn)
    End Sub

    ''' <summary>
    ''' Sets the value on the record for the Created field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetCreatedFieldValue(ByVal val As String)
      ' The text is converted for the date column by the base record, unlike the DateTime
      ' overload, which stores the value as it is.
      MyBase.SetString(val, TableUtils.CreatedColumn)
    End Sub

    ''' <summary>
    ''' Sets the value on the record for the Created field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>
    Public Sub SetCreatedFieldValue(ByVal val As DateTime)
      MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
    End Sub 

    ''' <summary>
    ''' Retrieves the value from the record for the Note field.
    ''' </summary>      
    Public Function GetNoteValue() As ColumnValue
      Return MyBase.GetValue(TableUtils.NoteColumn)
    End Function  

    ''' <summary>
    ''' Retrieves the value from the record for the Note field as a <see cref="System.String"></see> value.
    ''' </summary>
    Public Function GetNoteFieldValue() As String
      Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
    End Function  

    ''' <summary>
    ''' Sets the value on the record for the Note field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>      
    Public Sub SetNoteFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
      MyBase.SetValue(val, TableUtils.NoteColumn)
    End Sub


    ''' <summary>
    ''' Sets the value on the record for the Note field.
    '''
    ''' <param name="val">The new value of the field.</param>
    ''' </summary>    
    Public Sub SetNoteFieldValue(ByVal val As String)
      MyBase.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
    End Sub 


    ''' <summary>
    ''' ID0 has no setter, so the key cannot be changed through this class.
    ''' </summary>
    Public ReadOnly Property ID0() As Int32
         Get
            Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
          End Get
    End Property

    ''' <summary>
    ''' Shadows hides any inherited member with the same name. Code that holds a PrimaryKeyRecord
    ''' reference does not reach these properties.
    ''' </summary>
    Public Shadows Property PARENT_ID() As Int32
          Get
            Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
          End Get
          Set (ByVal val As Int32)
            MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
          End Set
    End Property

    Public Shadows Property Category() As String
          Get
            Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
          End Get
          Set (ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
          End Set
    End Property

    Public Shadows Property Owner() As String
          Get
            Return MyBase.GetValue(TableUtils.OwnerColumn).ToString()
          End Get
          Set (ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
          End Set
    End Property

    Public Shadows Property Created() As DateTime
          Get
            Return MyBase.GetValue(TableUtils.CreatedColumn).ToDateTime()
          End Get
          Set (ByVal val As DateTime)
            MyBase.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
          End Set
    End Property

    Public Shadows Property Note() As String
          Get
            Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
          End Get
          Set (ByVal val As String)
            MyBase.SetValue(New ColumnValue(val), TableUtils.NoteColumn)
          End Set
    End Property


    ''' <summary>
    ''' This is bound once, when the type is initialized. All supplier tree records share the same
    ''' column definitions.
    ''' </summary>
    Public Shared ReadOnly TableUtils As SupplierTreeTable = SupplierTreeTable.Instance

    End Class

End Namespace
