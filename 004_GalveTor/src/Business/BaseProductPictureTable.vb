#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Collections

Imports GalveTor.Business

#End Region

Namespace Business

#Region "BaseProductPictureTable Class"
    '''<summary>
	'''The generated superclass for the ProductPictureTable class.</summary>
    '''<remarks>
	'''This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	'''use the methods of the static Instance property of ProductPictureTable.</remarks>
    '''<seealso cref="ProductPictureTable"></seealso>
    <Serializable()>  _
    Public Class BaseProductPictureTable
        Inherits PrimaryKeyTable

#Region "Constant Declarations"

        ' The following string defines the XML used to defined the columns for this table.
        Private ReadOnly TableDefinitionString As String = GalveTor.Business.ProductPictureDefinition.GetXMLString()

#End Region

#Region "Constructor"

        '''<summary>
        ''' The default constructor.
        '''</summary>
        '''<remarks>This is marked as protected as this class is not intended to be instantiated directly.  
        ''' To obtain a database access instance to ProductPictureTable, use the static 'Instance' property of 
        ''' ProductPictureTable.
        '''</remarks>
        Protected Sub New()
            ' Calls the virtual Initialize method to allow easy overriding.
            Initialize()
        End Sub

        ''' <summary>
        ''' Order matters here. The definition object must exist and carry its class name before the
        ''' XML is applied. The connection name must be read before the adapter is given it. Adapter
        ''' metadata can only be copied once the adapter exists.
        ''' </summary>
        Protected Overridable Sub Initialize()
            Dim _xmlDef As New XmlTableDefinition(TableDefinitionString)
            Me.TableDefinition = New TableDefinition() ' We have to initialize the definition first, as virtual methods called by XmlDefinition can reference it.
            Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductPictureTable")
			
			' Perform initializing from definition.
			_xmlDef.InitializeTableDefinition(Me.TableDefinition)
			' This must run before the adapter below copies ConnectionName, or the adapter would
			' get an unset name.
			Me.ConnectionName = _xmlDef.GetConnectionName()
		
			Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductPictureRecord")
            Me.ApplicationName = "App_Code"
			
			' Init data adapter, if one is used.
			Me.DataAdapter = New GalveTor.Data.ProductPictureSqlTable()
			' CType throws InvalidCastException unless the adapter is a
			' MicrosoftDynamicSQLAdapter. It is the only way to reach ConnectionName here.
			CType(Me.DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
			
			' Standard initializing for Table object.
			Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
        End Sub

#End Region

#Region "Default Instance"

#End Region ' Default Instance

#Region "Column Definitions"

		Public ReadOnly Property ProductCodeColumn() As StringColumn 
			Get 
                ' Index 0 relies on the column order in the table definition XML. Reordering the
                ' columns there silently changes which column this returns.
                Return CType(MyBase.TableDefinition.ColumnList(0), StringColumn)
			End Get 
		End Property
		
		'Helper property to avoid the need for hard-coded column references...
		Public Shared ReadOnly Property ProductCodeName() As String
			Get 
				' Because this is Shared, it reads through the singleton, so the first use builds
				' ProductPictureTable.Instance.
				Return ProductPictureTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get 
		End Property 
 
		Public ReadOnly Property PictureColumn() As BaseClasses.Data.ImageColumn 
			Get 
                ' Index 1 must stay the picture column. The cast throws if the column at that
                ' position is not an ImageColumn.
                Return CType(MyBase.TableDefinition.ColumnList(1), ImageColumn)
			End Get 
		End Property
		
		'Helper property to avoid the need for hard-coded column references...
		Public Shared ReadOnly Property PictureName() As String
			Get 
				Return ProductPictureTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get 
		End Property 
 

#End Region ' Column Definitions

#Region "Virtual Properties"

#End Region ' Virtual Properties
		
#Region "GetRecord"

		'''<summary>
		'''Retrieves a populated record object from the database by a composite primary key.
		'''</summary>			
		Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductPictureRecord
			Return CType(Me.GetRecordData(id, bMutable), ProductPictureRecord)
		End Function 

		'''<summary>
		'''Retrieves a populated record object from the database by a primary key.
		'''</summary>		
		Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductPictureRecord
			Return CType(Me.GetRecordData(id, bMutable), ProductPictureRecord)
		End Function

#End Region

#Region "NewRecord"
		
		'''<summary>
		'''Inserts a record into the database based on the field values passed in.
		'''</summary>
		Public Function NewRecord(ProductCodeValue As String, PictureValue As String) As KeyValue
			Dim _rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
			
			_rec.SetString(ProductCodeValue, Me.ProductCodeColumn)
			_rec.SetString(PictureValue, Me.PictureColumn)
			' Create inserts the row first, so GetID below returns the key of the stored record.
			_rec.Create()
			Return _rec.GetID()
			
		End Function
		
#End Region ' NewRecord
		
#Region "GetRecords and DeleteRecords"

        Public Shared Function GetRecords(ByVal [where] As String) As ProductPictureRecord()
            ' This defaults to the first page of MAX_BATCH_SIZE rows, so it returns at most that
            ' many records, not necessarily every match.
            Return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProductPictureRecord()
            Return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductPictureRecord()
            Dim join As SqlFilter = Nothing
            ' A Nothing, empty or whitespace-only filter leaves join as Nothing, which applies no
            ' filter to the query.
            If ([where] IsNot Nothing) AndAlso ([where].Trim() <> "") Then
                join = New SqlFilter([where])
            End If

            Dim recList As ArrayList = ProductPictureTable.Instance.GetRecordList(join, orderBy, pageIndex, pageSize)
            ' The type name has no assembly qualifier, so Type.GetType looks only in the calling
            ' assembly and mscorlib. The record class must resolve from there.
            Return CType(recList.ToArray(Type.GetType("GalveTor.Business.ProductPictureRecord")), ProductPictureRecord())
        End Function

        Public Shared Function GetRecordCount([where] As String) As Long
            Dim join As SqlFilter = Nothing
            If ([where] IsNot Nothing) AndAlso ([where].Trim() <> "") Then
                join = New SqlFilter([where])
            End If

            ' A blank filter counts every row in the table.
            Return ProductPictureTable.Instance.GetRecordListCount(join, Nothing)
        End Function

        Public Overloads Shared Function GetRecord(ByVal [where] As String) As ProductPictureRecord
            Dim orderBy As SqlBuilderSortOrder = Nothing

            Return GetRecord([where], orderBy)
        End Function

        Public Overloads Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProductPictureRecord
            Dim join As SqlFilter = Nothing
            If ([where] IsNot Nothing) AndAlso ([where].Trim() <> "") Then
                join = New SqlFilter([where])
            End If

            ' Only the first page of MIN_BATCH_SIZE rows is fetched. When orderBy is Nothing, this
            ' code does not decide which matching record comes first.
            Dim recList As ArrayList = ProductPictureTable.Instance.GetRecordList(join, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            Dim rec As ProductPictureRecord = Nothing
            If recList.Count > 0 Then
                rec = CType(recList(0), ProductPictureRecord)
            End If

            ' This returns Nothing when no record matches.
            Return rec

        End Function

		Public Overloads Shared Function GetDataTable([where] As String) As DataTable
            Return ProductPictureTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
        End Function

        Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
            Return ProductPictureTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
        End Function

        Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
            Return ProductPictureTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
        End Function

        Public Shared Sub DeleteRecords([where] As String)
            ' Unlike the query methods, a blank filter here does nothing. It never means "all
            ' rows", so it cannot empty the table.
            If ([where] Is Nothing) OrElse ([where].Trim() = "") Then
                Return
            End If

            Dim join As New SqlFilter([where])
            ProductPictureTable.Instance.DeleteRecordList(join)
        End Sub

#End Region ' GetRecords and DeleteRecords

#Region "Export Methods"

        Public Shared Function Export([where] As String) As String
            Dim join As SqlFilter = Nothing
            If ([where] IsNot Nothing) AndAlso ([where].Trim() <> "") Then
                join = New SqlFilter([where])
            End If

            ' A blank filter exports every record.
            Return ProductPictureTable.Instance.ExportRecordData(join)
        End Function

#End Region ' Export Methods

    End Class
#End Region ' BaseProductPictureTable Class

#Region "ProductPictureTable Class"
    ''' <summary>
    ''' This is a singleton: the constructor is private and the only instance is the shared Instance
    ''' field.
    ''' </summary>
    <Serializable()> _
    Public Class ProductPictureTable
        Inherits BaseProductPictureTable
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "ISerializable Implementation"

		''' <summary>
		''' Serializes the singleton as a reference that resolves back to the shared instance.
		''' </summary>
        Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
            ' Deserialization builds the helper instead of a new table, and the helper hands back
            ' Instance. A round trip therefore never creates a second table object.
            info.SetType(GetType(ProductPictureTable_SerializationHelper))
        End Sub

#End Region

#Region "Constructor"

		''' <summary>
		''' The singleton constructor.
		''' </summary>
        Private Sub New()
            ' The base constructor calls Initialize, so the definition, connection and adapter are
            ' ready once Instance is assigned.
            MyBase.New()
        End Sub

#End Region

#Region "Instance Property"

		''' <summary>
		''' Static property provides easy access to the table smart object 
		''' </summary>
        Public Shared ReadOnly Instance As ProductPictureTable = New ProductPictureTable()

#End Region ' Instance Property		

#Region "Serialization Helper"

        <Serializable()> _
        Private Class ProductPictureTable_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference

            Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
                ' Any deserialized reference resolves to the existing shared instance.
                Return ProductPictureTable.Instance
            End Function

        End Class

#End Region ' Serialization Helper

    End Class
#End Region ' ProductPictureTable Class

End Namespace
