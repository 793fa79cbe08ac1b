' Represents one row of the product revision table as a record object with five columns:
' ProductCode, RevisionNo, DateOfChange, SummaryOfChange and RevisionDetail. Every accessor finds
' its column through the shared ProductRevisionTable.Instance and reads or writes through the
' inherited GetValue and SetValue, so the record holds no column metadata of its own and loading
' or saving is left to PrimaryKeyRecord. Each column can be reached three ways: a Get...Value
' function that returns the raw ColumnValue, Get/Set...FieldValue methods that convert to and from
' plain types, and a property that does the same conversion as that FieldValue pair.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System


Imports GalveTor.Business
#End Region

Namespace Business
    ''' <summary>
    ''' Both constructors are Protected, so instances come only from derived classes. Each passes
    ''' the shared TableUtils field, which is ProductRevisionTable.Instance, to the base so the
    ''' record is bound to that table's definition.
    ''' </summary>
    Public Class BaseProductRevisionRecord
        Inherits PrimaryKeyRecord

#Region "Constructors - BaseProductRevisionRecord"

        ' This constructor is used when you just want to initialize a new record
        ' object in memory.
        Protected Sub New()
            ' TableUtils is a shared field with an initializer, so Visual Basic sets it before any
            ' instance constructor of this class runs and it is never unset when passed here.
            MyBase.New(TableUtils)
        End Sub

        ' This constructor is used internally when we load an existing record object
        ' data from the database.
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)
        End Sub

#End Region ' Constructors

#Region "Column Get and Set Value functions for each column"

        ' Definition for the ProductCode column
        Public Function GetProductCodeValue() As ColumnValue
            ' Returns the ColumnValue wrapper unconverted, leaving the choice of conversion to the
            ' caller; the FieldValue variants below apply ToString or ToDateTime instead.
            Return Me.GetValue(ProductRevisionTable.Instance.ProductCodeColumn)
        End Function

        Public Function GetProductCodeFieldValue() As String
            Dim col As BaseClasses.Data.BaseColumn = ProductRevisionTable.Instance.ProductCodeColumn
            ' Converts with ColumnValue.ToString, so what an empty or missing value turns into is
            ' decided by ColumnValue, not by this record.
            Return Me.GetValue(col).ToString()
        End Function
	
        Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
            ' The ColumnValue overload passes the value straight through without any conversion.
            MyBase.SetValue(val, GalveTor.Business.ProductRevisionTable.Instance.ProductCodeColumn)
        End Sub

        Public Sub SetProductCodeFieldValue(ByVal val As String)
            ' The String overload wraps the text in a new ColumnValue before storing it; the
            ' ProductCode property setter takes this same path.
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), GalveTor.Business.ProductRevisionTable.Instance.ProductCodeColumn)
        End Sub
 

        ' Semantic Type Definition for the RevisionNo column
        Public Function GetRevisionNoValue() As ColumnValue
            ' RevisionNo follows the same pattern as ProductCode, differing only in the column
            ' taken from the table instance.
            Return Me.GetValue(ProductRevisionTable.Instance.RevisionNoColumn)
        End Function

        Public Function GetRevisionNoFieldValue() As String
            Dim col As BaseClasses.Data.BaseColumn = ProductRevisionTable.Instance.RevisionNoColumn
            Return Me.GetValue(col).ToString()
        End Function
	
        Public Sub SetRevisionNoFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, GalveTor.Business.ProductRevisionTable.Instance.RevisionNoColumn)
        End Sub

        Public Sub SetRevisionNoFieldValue(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), GalveTor.Business.ProductRevisionTable.Instance.RevisionNoColumn)
        End Sub
 

        ' Definition for the DateOfChange column
        Public Function GetDateOfChangeValue() As ColumnValue
            Return Me.GetValue(ProductRevisionTable.Instance.DateOfChangeColumn)
        End Function

        Public Function GetDateOfChangeFieldValue() As DateTime
            Dim col As BaseClasses.Data.BaseColumn = ProductRevisionTable.Instance.DateOfChangeColumn
            ' ToDateTime does the conversion, so how an empty or unparsable stored value behaves
            ' depends on ColumnValue.
            Return Me.GetValue(col).ToDateTime()
        End Function
	
        Public Sub SetDateOfChangeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, GalveTor.Business.ProductRevisionTable.Instance.DateOfChangeColumn)
        End Sub

        Public Sub SetDateOfChangeFieldValue(ByVal val As String)
            ' Unlike the other String setters, this one does not wrap the text in a ColumnValue
            ' but hands it to the inherited SetString together with the column, so turning the
            ' text into a date is left to the base class.
            MyBase.SetString(val, GalveTor.Business.ProductRevisionTable.Instance.DateOfChangeColumn)
        End Sub

        Public Sub SetDateOfChangeFieldValue(ByVal val As DateTime)
            ' The DateTime overload wraps the date in a ColumnValue directly, the same path the
            ' DateOfChange property setter uses.
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), GalveTor.Business.ProductRevisionTable.Instance.DateOfChangeColumn)
        End Sub
 

        ' Definition for the SummaryOfChange column
        Public Function GetSummaryOfChangeValue() As ColumnValue
            Return Me.GetValue(ProductRevisionTable.Instance.SummaryOfChangeColumn)
        End Function

        Public Function GetSummaryOfChangeFieldValue() As String
            Dim col As BaseClasses.Data.BaseColumn = ProductRevisionTable.Instance.SummaryOfChangeColumn
            Return Me.GetValue(col).ToString()
        End Function
	
        Public Sub SetSummaryOfChangeFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, GalveTor.Business.ProductRevisionTable.Instance.SummaryOfChangeColumn)
        End Sub

        Public Sub SetSummaryOfChangeFieldValue(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), GalveTor.Business.ProductRevisionTable.Instance.SummaryOfChangeColumn)
        End Sub
 

        ' Semantic Type Definition for the RevisionDetail column
        Public Function GetRevisionDetailValue() As ColumnValue
            Return Me.GetValue(ProductRevisionTable.Instance.RevisionDetailColumn)
        End Function

        Public Function GetRevisionDetailFieldValue() As String
            Dim col As BaseClasses.Data.BaseColumn = ProductRevisionTable.Instance.RevisionDetailColumn
            Return Me.GetValue(col).ToString()
        End Function
	
        Public Sub SetRevisionDetailFieldValue(ByVal val As ColumnValue)
            MyBase.SetValue(val, GalveTor.Business.ProductRevisionTable.Instance.RevisionDetailColumn)
        End Sub

        Public Sub SetRevisionDetailFieldValue(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), GalveTor.Business.ProductRevisionTable.Instance.RevisionDetailColumn)
        End Sub
 


#End Region ' Column Get and Set Value functions for each column

#Region "Column Properties for each column"
        ' Definition for the ProductCode column: Strings
        Public Property ProductCode() As String
            Get
                ' Same read as GetProductCodeFieldValue, so the property and the method pair can
                ' be used interchangeably.
                Return Me.GetValue(ProductRevisionTable.Instance.ProductCodeColumn).ToString()
            End Get
            Set(ByVal Value As String)
                ' Same write as SetProductCodeFieldValue(String).
                Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(value)
                MyBase.SetValue(colValue, GalveTor.Business.ProductRevisionTable.Instance.ProductCodeColumn)
            End Set
        End Property
 
        ' Definition for the RevisionNo column: Semantic Types
        Public Property RevisionNo() As String
            Get
                Return Me.GetValue(ProductRevisionTable.Instance.RevisionNoColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(value)
                MyBase.SetValue(colValue, GalveTor.Business.ProductRevisionTable.Instance.RevisionNoColumn)
            End Set
        End Property
 
        ' Definition for the DateOfChange column: Dates
        Public Property DateOfChange() As DateTime
            Get
                ' Same read as GetDateOfChangeFieldValue, so it shares that ToDateTime conversion.
                Return Me.GetValue(ProductRevisionTable.Instance.DateOfChangeColumn).ToDateTime()
            End Get
            Set(ByVal Value As DateTime)
                ' Wraps the DateTime directly; a date held as text has to go through
                ' SetDateOfChangeFieldValue(String) instead.
                Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(value)
                MyBase.SetValue(colValue, GalveTor.Business.ProductRevisionTable.Instance.DateOfChangeColumn)
            End Set
        End Property
 
        ' Definition for the SummaryOfChange column: Strings
        Public Property SummaryOfChange() As String
            Get
                Return Me.GetValue(ProductRevisionTable.Instance.SummaryOfChangeColumn).ToString()
            End Get
            Set(ByVal Value As String)
                Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(value)
                MyBase.SetValue(colValue, GalveTor.Business.ProductRevisionTable.Instance.SummaryOfChangeColumn)
            End Set
        End Property
 
        ' Definition for the RevisionDetail column: Semantic Types
        Public Property RevisionDetail() As String
            Get
                Return Me.GetValue(ProductRevisionTable.Instance.RevisionDetailColumn).ToString()
            End Get
            Set(ByVal value As String)
                Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(value)
                MyBase.SetValue(colValue, GalveTor.Business.ProductRevisionTable.Instance.RevisionDetailColumn)
            End Set
        End Property
 

#End Region ' Column Properties for each column

#Region "Related Tables Constants and Enumerations"

        ' Helper object to refer to the table.
        Public Shared Shadows ReadOnly TableUtils As ProductRevisionTable = ProductRevisionTable.Instance
		

#End Region ' Related Tables Constants and Enumerations

    End Class
	
End Namespace
