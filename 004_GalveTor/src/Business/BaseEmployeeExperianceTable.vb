#Region "Imports statements"

Option Strict On

Imports BaseClasses
Imports System
Imports System.Web

Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

#End Region

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="EmployeeExperianceTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="EmployeeExperianceTable"></see> class.
''' </remarks>
''' <seealso cref="EmployeeExperianceTable"></seealso>

Partial Public Class BaseEmployeeExperianceTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' Holds the xml definition of the table.
	''' </summary>
	Private Shared TableDefinitionString As String = EmployeeExperianceDefinition.GetXMLString()

	''' <summary>
	''' Initializes a new instance of the <seealso cref="BaseEmployeeExperianceTable"></seealso> class.
	''' </summary>
	''' <remarks>
	''' The <see cref="Initialize"></see> method is called to initialize the new instance
	''' </remarks>
	Protected Sub New()
		' Initialize is Overridable and runs inside the constructor. An override therefore
		' executes before the derived class's own field initializers have run.
		Call Me.Initialize()
	End Sub

	''' <summary>
	''' Initializes the fields and properties of the <see cref="BaseEmployeeExperianceTable"></see> class.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim definitionData As New XmlTableDefinition(TableDefinitionString)

		Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName yields "GalveTor.Business.EmployeeExperianceTable, App_Code". This
		' is the same assembly name used for RecordClassName and ApplicationName below.
		Me.TableDefinition.TableClassName = _
			System.Reflection.Assembly.CreateQualifiedName("App_Code", _
				"GalveTor.Business.EmployeeExperianceTable")
		definitionData.InitializeTableDefinition(Me.TableDefinition)

		' The connection name comes from the definition XML and is handed to the adapter below, so
		' the table and its adapter use one connection.
		Me.ConnectionName = definitionData.GetConnectionName()
		Me.RecordClassName = _
			System.Reflection.Assembly.CreateQualifiedName("App_Code", _
				"GalveTor.Business.EmployeeExperianceRecord")
		Me.ApplicationName = "App_Code"

		Me.DataAdapter = New GalveTor.Data.EmployeeExperianceSqlTable()
		DirectCast(Me.DataAdapter, GalveTor.Data.EmployeeExperianceSqlTable).ConnectionName = Me.ConnectionName
		' Must follow the adapter assignment above. Before that assignment DataAdapter is Nothing,
		' and reading AdapterMetaData would throw.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub ' New

	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property EmployeeNoColumn() As StringColumn
		Get
			' Columns are read by position 0 to 4, so the order in the definition must match. If a
			' position holds a column of another type, DirectCast throws InvalidCastException.
			Return DirectCast(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property EmployeeNoName() As String
		Get
			' Shared, so it goes through EmployeeExperianceTable.Instance rather than Me.
			Return(EmployeeExperianceTable.Instance.TableDefinition.ColumnList(0).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property Date1Column() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(1), DateColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property Date1Name() As String
		Get
			Return(EmployeeExperianceTable.Instance.TableDefinition.ColumnList(1).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property Date2Column() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(2), DateColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property Date2Name() As String
		Get
			Return(EmployeeExperianceTable.Instance.TableDefinition.ColumnList(2).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property ExperianceColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property ExperianceName() As String
		Get
			Return(EmployeeExperianceTable.Instance.TableDefinition.ColumnList(3).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property ExplanationColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property ExplanationName() As String
		Get
			Return(EmployeeExperianceTable.Instance.TableDefinition.ColumnList(4).UniqueName)
		End Get
	End Property
End Class
End Namespace
