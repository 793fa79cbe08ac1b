' Wraps a database view of quality return records as a keyless table whose column layout is loaded
' from an XML definition string. The constructor runs Initialize, which builds the table
' definition, names the record class and connection, and attaches a SQL view adapter, in that
' order. The column properties read typed columns from the definition by fixed position. The
' shared query, count, delete and export methods turn a raw where string into a SqlFilter, using
' Nothing when the string is null or blank. They then hand the work to the shared
' QualityReturnsView.Instance, converting its ArrayList results into QualityReturnsRecord arrays
' or DataTables.
Option Strict Off
Option Explicit On 

Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="QualityReturnsView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="QualityReturnsView"></see> class.
''' </remarks>
''' <seealso cref="QualityReturnsView"></seealso>
<Serializable()> _
Public Class BaseQualityReturnsView
		Inherits BaseClasses.Data.KeylessTable
			
		
#Region "Shared Convenience Methods"
	
	''' <summary>
	''' Instance field initializers run before the constructor body, so this XML string is already
	''' set when the constructor calls Initialize.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = QualityReturnsDefinition.GetXMLString()
	
	''' <summary>
	''' Protected, so only derived classes can construct it. If a derived class overrides
	''' Initialize, that override runs here, before the derived class's own field initializers and
	''' constructor body.
	''' </summary>
	Protected Sub New()
		Me.Initialize()
	End Sub
  
	''' <summary>
	''' The order of steps matters: the definition must exist before the XML fills it, and the
	''' adapter must be created before its connection name and metadata are copied.
	''' </summary>
	Protected Overridable Sub Initialize()
	
		Dim definition As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
			
		Me.TableDefinition = New BaseClasses.Data.TableDefinition()
		' CreateQualifiedName puts the type name first and the assembly second, giving
		' "GalveTor.Business.QualityReturnsView, App_Code".
		Me.TableDefinition.TableClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.QualityReturnsView")
		
		' Fills the empty definition from the XML, including the column list. Every column
		' property below indexes into that list by position.
		definition.InitializeTableDefinition(Me.TableDefinition)
		
		' get the connection name
		Me.ConnectionName = definition.GetConnectionName()
		' Names the class used for each returned row, built the same way as TableClassName above.
		Me.RecordClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.QualityReturnsRecord")
		Me.ApplicationName = "App_Code"
	
		' Creates a fresh adapter for each table instance. Its metadata is copied into the
		' definition two lines below.
		Me.DataAdapter = New GalveTor.Data.QualityReturnsSqlView()
	
		' The cast throws InvalidCastException unless the adapter is a MicrosoftDynamicSQLAdapter.
		' Copying the name makes the adapter use the same connection read from the XML definition.
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		' Must follow the adapter assignment, because the definition takes its adapter metadata
		' from whichever adapter is current.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub
#End Region
		
#Region "Columns"
	''' <summary>
	''' Each column has an instance property returning the typed column at a fixed index, plus a
	''' shared property returning its unique name. The indices must match the column order in the
	''' XML definition. If the order shifts, every later property maps to the wrong column, or the
	''' CType cast throws when the column type no longer matches.
	''' </summary>
	Public ReadOnly Property ReturnNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0),BaseClasses.Data.StringColumn)
		End Get
	End Property
	''' <summary>
	''' Shared, so it reads the name through QualityReturnsView.Instance rather than Me and needs no
	''' instance from the caller.
	''' </summary>
	Public Shared ReadOnly Property ReturnNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property
	Public ReadOnly Property PartNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property PartNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property
	Public ReadOnly Property CustomerSupplierCodeColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property CustomerSupplierCodeName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property
	Public ReadOnly Property SourceColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property SourceName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property
	Public ReadOnly Property ReportNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property ReportNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property
	Public ReadOnly Property OrderNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property OrderNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property
	''' <summary>
	''' Index 6 is cast to DateColumn rather than StringColumn, so the definition must declare this
	''' column as a date.
	''' </summary>
	Public ReadOnly Property ReturnDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(6),BaseClasses.Data.DateColumn)
		End Get
	End Property
	Public Shared ReadOnly Property ReturnDateName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property
	Public ReadOnly Property DepartmentNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(7),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property DepartmentNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property
	''' <summary>
	''' Index 8 is cast to NumberColumn, so the definition must declare it numeric.
	''' </summary>
	Public ReadOnly Property AmountColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(8),BaseClasses.Data.NumberColumn)
		End Get
	End Property
	Public Shared ReadOnly Property AmountName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property
	Public ReadOnly Property CARNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(9),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property CARNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property
	Public ReadOnly Property CustomersPartCodeColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(10),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property CustomersPartCodeName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property
	Public ReadOnly Property PartNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(11),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property PartNameName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property
	Public ReadOnly Property UnitColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(12),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property UnitName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property
	Public ReadOnly Property BusinessTitleColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(13),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property BusinessTitleName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property
	Public ReadOnly Property DepartmentNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(14),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property DepartmentNameName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property
	Public ReadOnly Property EntryNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(15),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property EntryNoName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property
	Public ReadOnly Property ArrivingDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(16),BaseClasses.Data.DateColumn)
		End Get
	End Property
	Public Shared ReadOnly Property ArrivingDateName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property
	Public ReadOnly Property ResultColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(17),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property ResultName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property
	Public ReadOnly Property InspectedByColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(18),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property InspectedByName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(18).UniqueName
		End Get
	End Property
	Public ReadOnly Property LotNumberColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(19),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property LotNumberName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(19).UniqueName
		End Get
	End Property
	''' <summary>
	''' Indices 20 through 22 are all cast to NumberColumn.
	''' </summary>
	Public ReadOnly Property K1Column() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(20),BaseClasses.Data.NumberColumn)
		End Get
	End Property
	Public Shared ReadOnly Property K1Name() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(20).UniqueName
		End Get
	End Property
	Public ReadOnly Property K2Column() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(21),BaseClasses.Data.NumberColumn)
		End Get
	End Property
	Public Shared ReadOnly Property K2Name() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(21).UniqueName
		End Get
	End Property
	Public ReadOnly Property K3Column() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(22),BaseClasses.Data.NumberColumn)
		End Get
	End Property
	Public Shared ReadOnly Property K3Name() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(22).UniqueName
		End Get
	End Property
	Public ReadOnly Property InspectionPlanColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(23),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property InspectionPlanName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(23).UniqueName
		End Get
	End Property
	Public ReadOnly Property PriorityColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(24),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property PriorityName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(24).UniqueName
		End Get
	End Property
	''' <summary>
	''' Index 25 is the highest used, so the definition must hold at least 26 columns for every
	''' property here to resolve.
	''' </summary>
	Public ReadOnly Property TypeColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(25),BaseClasses.Data.StringColumn)
		End Get
	End Property
	Public Shared ReadOnly Property TypeName() As String
		Get
			Return QualityReturnsView.Instance.TableDefinition.ColumnList(25).UniqueName
		End Get
	End Property
#End Region	
	
#Region "Convenience methods to get/set values of fields"
#End Region	

#Region "Where Clause"
    
	
#End Region

#Region "Querying Methods"

        ''' <summary>
        ''' No sort order, with the first page and the largest batch size, so results are capped at
        ''' MAX_BATCH_SIZE rows.
        ''' </summary>
        Public Shared Function GetRecords(ByVal [where] As String) As GalveTor.Business.QualityReturnsRecord()
            
			Return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		
        Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As GalveTor.Business.QualityReturnsRecord()
			
			Return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
	
        ''' <summary>
        ''' This is the full overload that the other GetRecords and GetDataTable overloads end up
        ''' calling.
        ''' </summary>
        Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As GalveTor.Business.QualityReturnsRecord()
            
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			' A where string of "   " trims to "", so no SqlFilter is built and Nothing is passed
			' on instead of an empty filter.
			If Not ([where] Is Nothing) AndAlso  Not ([where].Trim = "") Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
            
			Dim recordList As ArrayList = QualityReturnsView.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' ToArray copies the list into a typed array. It throws InvalidCastException if any
            ' element is not a QualityReturnsRecord.
            Return CType(recordList.ToArray(Global.System.Type.GetType("GalveTor.Business.QualityReturnsRecord")), GalveTor.Business.QualityReturnsRecord())
		End Function
		
		
		 
		''' <summary>
		''' Uses the same null-or-blank filter rule as GetRecords and passes Nothing as the second
		''' argument, so it returns a count rather than rows.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal [where] As String) As Long
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			If Not ([where] Is Nothing) AndAlso  Not ([where].Trim = "") Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
            
            Return QualityReturnsView.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function
		
        ''' <summary>
        ''' Delegates with a Nothing sort order, so which row comes first depends on the adapter's
        ''' default ordering.
        ''' </summary>
        Public Shared Function [GetRecord](ByVal [where] As String) As GalveTor.Business.QualityReturnsRecord
            Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
            Return [GetRecord]([where], orderBy)
		End Function
	
        Public Shared Function [GetRecord](ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As GalveTor.Business.QualityReturnsRecord
            Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
            If Not ([where] Is Nothing) AndAlso Not ([where].Trim = "") Then
                whereFilter = New BaseClasses.Data.SqlFilter([where])
            End If
            
            ' Requests only MIN_BATCH_SIZE rows from the first page, since only the first row is
            ' used.
            Dim recordList As ArrayList = QualityReturnsView.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            
            Dim recordObject As QualityReturnsRecord = Nothing
            ' Returns Nothing when no row matches, rather than throwing.
            If recordList.Count > 0 Then
                recordObject = CType(recordList(0), QualityReturnsRecord)
            End If
            Return recordObject
        End Function
       
        ''' <summary>
        ''' Built from GetRecords, so the same MAX_BATCH_SIZE cap applies to the rows in the table.
        ''' </summary>
        Public Shared Function GetDataTable(ByVal [where] As String) As DataTable
        
			Return QualityReturnsView.Instance.CreateDataTable(GetRecords([where]), Nothing)

        End Function

        
        Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
        
			Return QualityReturnsView.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)

        End Function

        ''' <summary>
        ''' The page index and page size pass straight through to GetRecords, then CreateDataTable
        ''' converts that page of records.
        ''' </summary>
        Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

			Return QualityReturnsView.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
			 
        End Function
        
		
        Public Shared Sub DeleteRecords(ByVal [where] As String)
        
            ' Unlike the other methods, a null or blank where string does nothing here instead of
            ' running without a filter. The whole view therefore cannot be deleted through an
            ' empty condition.
            If [where] Is Nothing OrElse [where].Trim = "" Then
                
                Return
            End If
            
			Dim whereFilter As New BaseClasses.Data.SqlFilter([where])
            
			QualityReturnsView.Instance.DeleteRecordList(whereFilter)
			
		End Sub
				
		''' <summary>
		''' Applies the same null-or-blank filter rule and returns whatever string ExportRecordData
		''' produces for the matching rows.
		''' </summary>
		Public Shared Function [Export](ByVal [where] As String) As String
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			If Not ([where] Is Nothing) AndAlso  Not ([where].Trim = "") Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
	    
			Return QualityReturnsView.Instance.ExportRecordData(whereFilter)
		End Function
	
	
#End Region
		
	
End Class

End Namespace
