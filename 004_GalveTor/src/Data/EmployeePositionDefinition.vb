Imports System
Imports BaseClasses.Data

Namespace Data

''' <summary>
''' Holds the EmployeePosition table definition as one XML string. Nothing here parses or checks it.
''' </summary>
Public Class EmployeePositionDefinition

  ''' <summary>
  ''' Returns the same shared string on every call. Strings are immutable, so callers cannot alter
  ''' it.
  ''' </summary>
  Public Shared Function GetXMLString() As String
    ' The shared field gets its value from its initializer when the class is first used, so no
    ' call here can see it unset. The text returned is the XML itself: each doubled quote in the
    ' source literal becomes one quote character, so every attribute value is wrapped in ordinary
    ' single quote marks. The %ISD_DEFAULT% width markers and the empty elements come back exactly
    ' as written, because no step here substitutes, trims or reformats any part of the string.
    Return _DefinitionString
  End Function


  ''' <summary>
  ''' Quotes inside are doubled for VB. Columns 0 to 4 in ColumnNum order are EmployeeNo (varchar
  ''' 20), PositionID (int), StartDate, EndDate and Note (varchar 150). The first three form the
  ''' primary key, so an employee may hold the same position twice only with different start dates.
  ''' EmployeeNo references Employee.EmployeeNo, shown by FullName. PositionID references
  ''' EmployeePositionTree.ID, shown by PositionName. EndDate and Note may be null. Concurrency uses
  ''' BinaryChecksum, and the connection name is DatabaseDocument1.
  ''' </summary>
  Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>EmployeeNo</columnName><columnUIName>Employee Number</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_EmployeePosition_Employee</columnFKName><columnFKTable>GalveTor.Business.EmployeeTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>EmployeeNo</columnFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>PositionID</columnName><columnUIName>Position</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_EmployeePosition_EmployeePositionTree</columnFKName><columnFKTable>GalveTor.Business.EmployeePositionTreeTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>ID</columnFKColumn><columnFKColumnDisplay>PositionName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>StartDate</columnName><columnUIName>Start Date</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>EndDate</columnName><columnUIName>End Date</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><columnName>Note</columnName><columnUIName>Note</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>EmployeePosition</TableName><Version></Version><Owner></Owner><TableCodeName>EmployeePosition</TableCodeName><TableAliasName>EmployeePosition_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"

End Class


End Namespace
