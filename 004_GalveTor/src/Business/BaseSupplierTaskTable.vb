Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="SupplierTaskTable"></see> class.
'''
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class,
''' use the methods of the <see cref="SupplierTaskTable"></see> class.
''' </remarks>
''' <seealso cref="SupplierTaskTable"></seealso>

<Serializable()> _
Public class BaseSupplierTaskTable
	Inherits PrimaryKeyTable

		''' <summary>
		''' Shadows hides any base member of the same name, so this class reads only its own
		''' definition XML. It is filled in before the constructor runs, which lets Initialize use
		''' it.
		''' </summary>
		Private Shadows ReadOnly TableDefinitionString As String = SupplierTaskDefinition.GetXMLString()

	Protected Sub New()
		' Initialize is Overridable and is called from the constructor, so an override runs before
		' the derived class's own constructor body.
		Initialize
	End Sub

	Protected Overridable Sub Initialize()
			' The order matters here. The empty TableDefinition and its class name must exist
			' before InitializeTableDefinition fills it from the XML.
			Dim tableDefinition AS XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
			MyBase.TableDefinition = new TableDefinition()
			mybase.TableDefinition.TableClassName = "GalveTor.Business.SupplierTaskTable, App_Code"
			tableDefinition.InitializeTableDefinition(MyBase.TableDefinition)


			' The connection name comes from the definition XML. It must be set before it is
			' copied to the adapter.
			MyBase.ConnectionName = tableDefinition.GetConnectionName()
			me.RecordClassName = "GalveTor.Business.SupplierTaskRecord, App_Code"
			ApplicationName = "App_Code"


			' This cast and the one on the next line throw InvalidCastException during
			' construction if SupplierTaskSqlTable does not implement these adapter types.
			Dim tempDataAdapter AS IRelationalDataAdapter = CType(New GalveTor.Data.SupplierTaskSqlTable(),IRelationalDataAdapter)
			MyBase.DataAdapter = tempDataAdapter
			CType(tempDataAdapter,MicrosoftDynamicSQLAdapter).ConnectionName = MyBase.ConnectionName

			' This must follow the adapter assignment, because the metadata comes from the adapter
			' that was just installed.
			MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData

	End Sub

	' This property provides direct access to the value of the record's SupplierCode column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property SupplierCodeColumn() As StringColumn
		Get
			' The indices 0 to 6 follow the column order in the table definition. If that order
			' changes, every Column and Name property points at a different column.
			Return Me.TableDefinition.ColumnList(0)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property SupplierCodeName() As string
		Get
			' The shared name properties go through SupplierTaskTable.Instance rather than this
			' instance.
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's TaskID column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property TaskIDColumn() As NumberColumn
		Get
			Return Me.TableDefinition.ColumnList(1)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property TaskIDName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's TaskDescription column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property TaskDescriptionColumn() As StringColumn
		Get
			Return Me.TableDefinition.ColumnList(2)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property TaskDescriptionName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's TaskDate column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property TaskDateColumn() As DateColumn
		Get
			Return Me.TableDefinition.ColumnList(3)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property TaskDateName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's SupplierContact column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property SupplierContactColumn() As StringColumn
		Get
			Return Me.TableDefinition.ColumnList(4)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property SupplierContactName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's PurchasingRepresentative column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property PurchasingRepresentativeColumn() As StringColumn
		Get
			Return Me.TableDefinition.ColumnList(5)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property PurchasingRepresentativeName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	' This property provides direct access to the value of the record's Explanations column. Developers are encouraged to use the
	' strong-typed Record class and the ColumnValues collection rather than using this column object directly.
	Public ReadOnly Property ExplanationsColumn() As ClobColumn
		Get
			Return Me.TableDefinition.ColumnList(6)
		End Get
	End Property

	' This shared property provides a handy way to retrieve the column name 
	Public Shared ReadOnly Property ExplanationsName() As string
		Get
			return SupplierTaskTable.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	' This method is a type-safe way of loading a record from a generic KeyValue object. This is useful when the
	' underlying primary key column type is not known at design time.
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As SupplierTaskRecord
		Return CType(MyBase.GetRecordData(id, bMutable),SupplierTaskRecord)
	End Function

	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As SupplierTaskRecord
			Return CType(MyBase.GetRecordData(id, bMutable),SupplierTaskRecord)
	End Function

	' This static method creates a new record and saves it to the database.
	'  This method provides an alternative to the long-hand technique of getting a record object
	' from the table class, setting the values, and then saving the record.
	Public Function NewRecord(ByVal SupplierCodeValue As String, ByVal TaskDescriptionValue As String, ByVal TaskDateValue As String, ByVal SupplierContactValue As String, ByVal PurchasingRepresentativeValue As String, ByVal ExplanationsValue As String) As KeyValue
		' TaskID is never set here. The key is read back with GetID after Create.
		Dim rec As IPrimaryKeyRecord = Me.CreateRecord
			rec.SetString( SupplierCodeValue, SupplierCodeColumn)
			rec.SetString( TaskDescriptionValue, TaskDescriptionColumn)
			' The date is passed as text and converted by SetString.
			rec.SetString( TaskDateValue, TaskDateColumn)
			rec.SetString( SupplierContactValue, SupplierContactColumn)
			rec.SetString( PurchasingRepresentativeValue, PurchasingRepresentativeColumn)
			rec.SetString( ExplanationsValue, ExplanationsColumn)

		rec.Create()
		Return rec.GetID()

	End Function

	' This version of GetRecordList returns a strongly typed array rather than an ArrayList.
	 Public Shared Overloads Function GetRecords(ByVal [where] As String) As SupplierTaskRecord()
		' by default, we return all rows in one page
		' Note that rather than returning BaseClasses.Data.BaseTable.MIN_PAGE_SIZE rows,
        ' this method returns BaseClasses.Data.BaseTable.MAX_BATCH_SIZE rows.
		Return SupplierTaskTable.GetRecords(where, Nothing,BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER,  BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function

	' This version of GetRecordList returns a strongly typed array rather than an ArrayList.
	 Public Shared Overloads Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SupplierTaskRecord()
		' by default, we return all rows in one page
		' Note that rather than returning BaseClasses.Data.BaseTable.MIN_PAGE_SIZE rows,
        ' this method returns BaseClasses.Data.BaseTable.MAX_BATCH_SIZE rows.
		Return SupplierTaskTable.GetRecords(where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function

	' This version of GetRecordList returns a strongly typed array rather than an ArrayList.
	Public Shared Overloads Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, _
		 ByVal pageIndex As Integer, ByVal pageSize As Integer) As SupplierTaskRecord()
		Dim _where AS BaseClasses.Data.BaseFilter = Nothing
		' A null or blank filter becomes Nothing, which means no filter, so all rows are read, up
		' to pageSize.
		If Not [where] Is Nothing AndAlso [where].Trim() <> "" Then
			_where = New BaseClasses.Data.SqlFilter([where])
		End If

		Dim recordList AS ArrayList = SupplierTaskTable.Instance.GetRecordList(_where, orderBy, pageIndex, pageSize)

		' Type.GetType with a name that has no assembly part searches only the calling assembly
		' and mscorlib. If the record class lived elsewhere, this would get Nothing.
		Return DirectCast(recordList.ToArray(Type.GetType("GalveTor.Business.SupplierTaskRecord")),SupplierTaskRecord())
	End Function

	' This version of GetRecordList just returns the number of records that would be retrieved with this filter.
	Public Shared Overloads Function GetRecordCount([where] AS String) As Long

		Dim _where AS BaseClasses.Data.BaseFilter = Nothing
		If Not [where] Is Nothing AndAlso [where].Trim() <> "" Then
			_where = New BaseClasses.Data.SqlFilter([where])
		End If

		' The count covers every matching row and ignores paging.
		Return SupplierTaskTable.Instance.GetRecordListCount(_where, Nothing)
	End Function

	Public Shared Overloads Function GetRecord(ByVal [where] As String) As SupplierTaskRecord
			Dim _orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing

			Return SupplierTaskTable.GetRecord(where, _orderBy)

	End Function

	Public Shared Overloads Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SupplierTaskRecord

			Dim _where AS BaseClasses.Data.BaseFilter = Nothing
			If Not [where] Is Nothing AndAlso [where].Trim() <> "" Then
				_where = New BaseClasses.Data.SqlFilter([where])
			End If

			' Only MIN_BATCH_SIZE rows are fetched and the first is returned. Without an orderBy,
			' which matching row comes first is left to the database. It returns Nothing when
			' nothing matches.
			Dim recordList AS ArrayList = SupplierTaskTable.Instance.GetRecordList(_where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)

			Dim retRecord AS SupplierTaskRecord = Nothing
			If recordList.Count > 0 Then
				retRecord = DirectCast(recordList(0),SupplierTaskRecord)
			End If
			return retRecord

	End Function

	Public Shared Overloads Function GetDataTable(ByVal [where] As String) As System.Data.DataTable
		Dim records() As SupplierTaskRecord = SupplierTaskTable.GetRecords(where)
		' This goes through GetRecords(where), so the table is capped at MAX_BATCH_SIZE rows on
		' the first page.
		Return SupplierTaskTable.Instance.CreateDataTable(records, Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As System.Data.DataTable
		Dim records() As SupplierTaskRecord = SupplierTaskTable.GetRecords(where, orderBy)
		Return SupplierTaskTable.Instance.CreateDataTable(records, Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
		Dim records() As SupplierTaskRecord = SupplierTaskTable.GetRecords(where, orderBy, pageIndex, pageSize)
		Return SupplierTaskTable.Instance.CreateDataTable(records, Nothing)
	End Function

	' This method deletes a set of records that satisfy the filter expression. Be very careful with this method --
	' it is a bulk operation that cannot be undone.  You may consider calling GetRecords with the same [WHERE]
	' clause and then deleting each record individually.
	Public Shared Sub DeleteRecords(ByVal [where] As String)
		' Unlike the read methods, a null or blank filter here deletes nothing. It does not mean
		' all rows.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If

		' The where text is used as a SQL condition exactly as given.
		Dim _where AS BaseClasses.Data.SqlFilter = New BaseClasses.Data.SqlFilter([where])
		SupplierTaskTable.Instance.DeleteRecordList(_where)
	End Sub

	' This methods returns an XML string that contains the data contained in the table.
	Public Shared Function [Export](ByVal [where] As String) AS String
		' A null or blank filter exports every row.
		Dim _where AS BaseClasses.Data.SqlFilter = Nothing
		If Not [where] Is Nothing AndAlso [where].Trim() <> "" Then
			_where = New BaseClasses.Data.SqlFilter([where])
		End If

		Return SupplierTaskTable.Instance.ExportRecordData(_where)
	End Function

End Class

End Namespace
