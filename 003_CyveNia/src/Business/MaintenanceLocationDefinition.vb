' Supplies the schema metadata for the MaintenanceLocation table as one fixed XML string, read
' through a shared accessor without needing an instance. The definition lists four columns with
' their database types, lengths and key, uniqueness and required flags. After the columns come
' table-level settings: the connection name, permission to create, edit, delete and view records,
' and the concurrency method. Nothing here parses, validates or changes the text.
Option Strict On
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' Holds no instance state, so every caller reads the same shared definition whether or not an
''' instance exists.
''' </summary>
Public Class MaintenanceLocationDefinition

    ''' <summary>
    ''' Returns the shared field directly, so each call yields the same string without rebuilding or
    ''' parsing it. The field's initialiser runs before the first shared access, so the result is
    ''' never Nothing unless the field is reassigned.
    ''' </summary>
    Public Shared Function GetXMLString() As String
        Return _DefinitionString
    End Function

    ''' <summary>
    ''' Columns appear in ColumnNum order from 0 to 3. LocationCode is the sole primary key; it is
    ''' unique, indexed and required, limited to 15 characters and flagged notrim. LocationName (150
    ''' characters) and DepartmentCode (10 characters) are optional varchar columns. Notes is a text
    ''' column whose length is 2147483647, the largest 32-bit signed integer. Each doubled quote is
    ''' a VB escape that becomes one quote character in the string.
    ''' </summary>
    Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>LocationCode</columnName><columnUIName>Location Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>15</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>LocationName</columnName><columnUIName>Location Name</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Notes</columnName><columnUIName>Notes</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>DepartmentCode</columnName><columnUIName>Department Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>10</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>MaintenanceLocation</TableName><Version></Version><Owner></Owner><TableCodeName>MaintenanceLocation</TableCodeName><TableAliasName>MaintenanceLocation_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>CyveNia</AppShortName></XMLDefinition>"


End Class

End Namespace
