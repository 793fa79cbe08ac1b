Option Strict Off
Option Explicit On


Namespace Business

''' <summary>
''' Holds the XML table definition for EmployeeExperiance. GetXMLString is its only member.
''' </summary>
Public Class EmployeeExperianceDefinition
		
	''' <summary>
	''' Returns the same shared string on every call.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' Because .NET strings are immutable, handing out the shared reference means no caller can
		' change the definition that other callers read. The shared initializer sets the field
		' before any shared member of the class runs, so the result is never Nothing. Anything
		' that parses this string inherits its rules: EmployeeNo and Date1 both carry columnPK Y,
		' so a row is identified only by the pair; EmployeeNo holds at most 20 characters and
		' Experiance at most 150; Explanation is a text column. ConcurrencyMethod BinaryChecksum
		' and the connection name DatabaseDocument1 also come from this string, so editing the
		' literal changes them everywhere it is read.
		Return _DefinitionString
	End Function
		
	''' <summary>
	''' 5 columns in ColumnNum order, as the EmployeeExperiance accessors read them by index. Primary
	''' key: EmployeeNo and Date1. EmployeeNo is a foreign key to Employee.EmployeeNo, shown by
	''' FullName. Quotes inside are doubled because this is a Visual Basic string literal.
	''' </summary>
	Private Shared _DefinitionString As String = "<XMLDefinition Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>EmployeeNo</columnName><columnUIName>Employee No</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth></columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_EmployeeExperiance_Employee</columnFKName><columnFKTable>GalveTor.Business.EmployeeTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>EmployeeNo</columnFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Date1</columnName><columnUIName>Date1</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth></columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Date2</columnName><columnUIName>Date2</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth></columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Experiance</columnName><columnUIName>Experiance</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth></columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><columnName>Explanation</columnName><columnUIName>Explanation</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth></columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>EmployeeExperiance</TableName><Version></Version><Owner></Owner><TableCodeName>EmployeeExperiance</TableCodeName><TableAliasName>EmployeeExperiance_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"
	
End Class

End Namespace
