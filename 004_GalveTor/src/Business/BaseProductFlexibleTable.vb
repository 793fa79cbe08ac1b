#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Data

Imports System.Collections

#End Region

Namespace Business

''' <summary>
''' The base class for the ProductFlexibleTable business object. The column accessors read ColumnList by the
''' position that ProductFlexibleDefinition gives each column.
''' </summary>
<Serializable()> _
Public Class BaseProductFlexibleTable
	Inherits PrimaryKeyTable

	Private ReadOnly TableDefinitionString As String = ProductFlexibleDefinition.GetXMLString()

	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductFlexibleTable")
		xmlTable.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTable.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductFlexibleRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New ProductFlexibleSqlTable
		CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#Region "Column Objects and Methods"

	''' <summary>
	''' This is the definition object for the ProductCode column.
	''' </summary>
	Public ReadOnly Property ProductCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the ProductCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ProductCodeName() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field1 column.
	''' </summary>
	Public ReadOnly Property Field1Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field1 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field1Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field2 column.
	''' </summary>
	Public ReadOnly Property Field2Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field2 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field2Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field3 column.
	''' </summary>
	Public ReadOnly Property Field3Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field3 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field3Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field4 column.
	''' </summary>
	Public ReadOnly Property Field4Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field4 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field4Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field5 column.
	''' </summary>
	Public ReadOnly Property Field5Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field5 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field5Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field6 column.
	''' </summary>
	Public ReadOnly Property Field6Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field6 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field6Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field7 column.
	''' </summary>
	Public ReadOnly Property Field7Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field7 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field7Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field8 column.
	''' </summary>
	Public ReadOnly Property Field8Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(8), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field8 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field8Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field9 column.
	''' </summary>
	Public ReadOnly Property Field9Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field9 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field9Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field10 column.
	''' </summary>
	Public ReadOnly Property Field10Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(10), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field10 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field10Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field11 column.
	''' </summary>
	Public ReadOnly Property Field11Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field11 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field11Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field12 column.
	''' </summary>
	Public ReadOnly Property Field12Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(12), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field12 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field12Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field13 column.
	''' </summary>
	Public ReadOnly Property Field13Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(13), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field13 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field13Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field14 column.
	''' </summary>
	Public ReadOnly Property Field14Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(14), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field14 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field14Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field15 column.
	''' </summary>
	Public ReadOnly Property Field15Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(15), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field15 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field15Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field16 column.
	''' </summary>
	Public ReadOnly Property Field16Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(16), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field16 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field16Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field17 column.
	''' </summary>
	Public ReadOnly Property Field17Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(17), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field17 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field17Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field18 column.
	''' </summary>
	Public ReadOnly Property Field18Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(18), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field18 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field18Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(18).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field19 column.
	''' </summary>
	Public ReadOnly Property Field19Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(19), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field19 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field19Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(19).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field20 column.
	''' </summary>
	Public ReadOnly Property Field20Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(20), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field20 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field20Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(20).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field21 column.
	''' </summary>
	Public ReadOnly Property Field21Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(21), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field21 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field21Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(21).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field22 column.
	''' </summary>
	Public ReadOnly Property Field22Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(22), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field22 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field22Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(22).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field23 column.
	''' </summary>
	Public ReadOnly Property Field23Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(23), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field23 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field23Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(23).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field24 column.
	''' </summary>
	Public ReadOnly Property Field24Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(24), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field24 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field24Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(24).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field25 column.
	''' </summary>
	Public ReadOnly Property Field25Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(25), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field25 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field25Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(25).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Field26 column.
	''' </summary>
	Public ReadOnly Property Field26Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(26), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Field26 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Field26Name() As String
		Get
			Return ProductFlexibleTable.Instance.TableDefinition.ColumnList(26).UniqueName
		End Get
	End Property

#End Region

#Region "Get Methods"

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductFlexibleRecord
		Return CType(MyBase.GetRecordData(id, bMutable), ProductFlexibleRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductFlexibleRecord
		Return CType(MyBase.GetRecordData(id, bMutable), ProductFlexibleRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values and returns its key.
	''' </summary>
	Public Overloads Function NewRecord(
			ByVal ProductCodeValue As String, 
			ByVal Field1Value As String, 
			ByVal Field2Value As String, 
			ByVal Field3Value As String, 
			ByVal Field4Value As String, 
			ByVal Field5Value As String, 
			ByVal Field6Value As String, 
			ByVal Field7Value As String, 
			ByVal Field8Value As String, 
			ByVal Field9Value As String, 
			ByVal Field10Value As String, 
			ByVal Field11Value As String, 
			ByVal Field12Value As String, 
			ByVal Field13Value As String, 
			ByVal Field14Value As String, 
			ByVal Field15Value As String, 
			ByVal Field16Value As String, 
			ByVal Field17Value As String, 
			ByVal Field18Value As String, 
			ByVal Field19Value As String, 
			ByVal Field20Value As String, 
			ByVal Field21Value As String, 
			ByVal Field22Value As String, 
			ByVal Field23Value As String, 
			ByVal Field24Value As String, 
			ByVal Field25Value As String, 
			ByVal Field26Value As String
		) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		rec.SetString(ProductCodeValue, ProductCodeColumn)
		rec.SetString(Field1Value, Field1Column)
		rec.SetString(Field2Value, Field2Column)
		rec.SetString(Field3Value, Field3Column)
		rec.SetString(Field4Value, Field4Column)
		rec.SetString(Field5Value, Field5Column)
		rec.SetString(Field6Value, Field6Column)
		rec.SetString(Field7Value, Field7Column)
		rec.SetString(Field8Value, Field8Column)
		rec.SetString(Field9Value, Field9Column)
		rec.SetString(Field10Value, Field10Column)
		rec.SetString(Field11Value, Field11Column)
		rec.SetString(Field12Value, Field12Column)
		rec.SetString(Field13Value, Field13Column)
		rec.SetString(Field14Value, Field14Column)
		rec.SetString(Field15Value, Field15Column)
		rec.SetString(Field16Value, Field16Column)
		rec.SetString(Field17Value, Field17Column)
		rec.SetString(Field18Value, Field18Column)
		rec.SetString(Field19Value, Field19Column)
		rec.SetString(Field20Value, Field20Column)
		rec.SetString(Field21Value, Field21Column)
		rec.SetString(Field22Value, Field22Column)
		rec.SetString(Field23Value, Field23Column)
		rec.SetString(Field24Value, Field24Column)
		rec.SetString(Field25Value, Field25Column)
		rec.SetString(Field26Value, Field26Column)
		rec.Create()
		Return rec.GetID()
	End Function

	''' <summary>Gets a collection of ProductFlexibleRecord objects.</summary>
	Public Shared Overloads Function GetRecords(ByVal where As String) As ProductFlexibleRecord()
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductFlexibleRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductFlexibleRecord()
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = ProductFlexibleTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		Return CType(recordList.ToArray(GetType(ProductFlexibleRecord)), ProductFlexibleRecord())
	End Function

	''' <summary>Gets the count of ProductFlexibleRecord objects given the where clause.</summary>
	Public Shared Overloads Function GetRecordCount(ByVal where As String) As Long
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return ProductFlexibleTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function

	''' <summary>Gets the first record that matches the where clause.</summary>
	Public Shared Overloads Function GetRecord(ByVal where As String) As ProductFlexibleRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductFlexibleRecord
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = ProductFlexibleTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As ProductFlexibleRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), ProductFlexibleRecord)
		End If
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String) As DataTable
		Return ProductFlexibleTable.Instance.CreateDataTable(CType(GetRecords(where), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return ProductFlexibleTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return ProductFlexibleTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy, pageIndex, pageSize), BaseRecord()), Nothing)
	End Function

	''' <summary>Deletes the records that match the where clause; a blank where deletes nothing.</summary>
	Public Shared Overloads Sub DeleteRecords(ByVal where As String)
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		ProductFlexibleTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>Exports the records that match the where clause.</summary>
	Public Shared Function [Export](ByVal where As String) As String
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return ProductFlexibleTable.Instance.ExportRecordData(qualifiedWhere)
	End Function

#End Region

End Class

End Namespace
