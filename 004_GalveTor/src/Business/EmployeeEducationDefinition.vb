' Supplies a fixed XML description of the EmployeeEducation table: its columns, keys, foreign key,
' connection name and permissions. The string is set once, when the type is first used, and every
' call returns that same value. BaseRevisionTable shows how such a string is used: it passes its
' own definition string to XmlTableDefinition, which fills in a TableDefinition. Changing a column
' here changes what the reading code sees, so the XML must stay in step with the database table.
Option Strict On
Option Explicit On
Imports System
Imports System.Data.SqlClient
Imports BaseClasses.Data

Namespace Business
  ''' <summary>
  ''' Holds only shared data, so callers never need an instance to read the definition.
  ''' </summary>
  Public  Class EmployeeEducationDefinition
		
		''' <summary>
		''' Returns the shared string itself rather than rebuilding it. .NET strings are immutable,
		''' so no caller can change the definition that other callers read.
		''' </summary>
		Public Shared Function GetXMLString() As String

		   Return _DefinitionString

		End Function

		''' <summary>
		''' The empty constructor does no setup, because all state lives in the shared field.
		''' </summary>
		Public Sub New()
		End Sub
		
		''' <summary>
		''' Defines five columns in order: EmployeeNo, Date1, Date2, Education and Explanation.
		''' EmployeeNo and Date1 are both marked as primary key, so a record is identified by the
		''' pair. For example, one employee with two different Date1 values gives two rows.
		''' EmployeeNo is a required varchar(20) and a foreign key to EmployeeTable's EmployeeNo,
		''' shown through FullName. Date2, Education (varchar 150) and Explanation (text, length
		''' 2147483647) are optional. Concurrency is checked by BinaryChecksum, and the connection
		''' name is DatabaseDocument1. Although this field is declared after GetXMLString, shared
		''' initializers run during type initialization, so the function never sees it unset.
		''' </summary>
		Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>EmployeeNo</columnName><columnUIName>Employee Number</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_EmployeeEducation_Employee</columnFKName><columnFKTable>GalveTor.Business.EmployeeTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>EmployeeNo</columnFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Date1</columnName><columnUIName>Date 1</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Date2</columnName><columnUIName>Date 2</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Education</columnName><columnUIName>Education</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><columnName>Explanation</columnName><columnUIName>Explanation</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>EmployeeEducation</TableName><Version></Version><Owner></Owner><TableCodeName>EmployeeEducation</TableCodeName><TableAliasName>EmployeeEducation_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"				

	End Class

End Namespace
