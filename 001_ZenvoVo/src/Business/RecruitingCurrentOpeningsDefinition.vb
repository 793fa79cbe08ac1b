' Holds the XML schema text for the RecruitingCurrentOpenings table and hands it out through a
' shared accessor. BaseRecruitingCurrentOpeningsTable stores this text in a field, parses it with
' XmlTableDefinition in Initialize, and reads its connection name from it. The column order in the
' string fixes the indexes the table class uses: ID at 0, Date at 1, Title at 2 and Explantions at
' 3. The table class casts each of these to a matching column type, so reordering or retyping a
' column here breaks those casts.
Option Strict On
Imports Microsoft.VisualBasic
Imports System

Namespace Business
''' <summary>
''' Container for the definition text; it keeps no instance state.
''' </summary>
Public Class RecruitingCurrentOpeningsDefinition
	''' <summary>
	''' Returns the same shared string on every call, and because strings are immutable no caller
	''' can change what other callers see.
	''' </summary>
	Public Shared Function GetXMLString() as String
		Return _DefinitionString
	End Function

	''' <summary>
	''' Does nothing; every member callers use is shared, so no instance is needed to get the
	''' definition.
	''' </summary>
	Public Sub New()
	End Sub
	
	''' <summary>
	''' Only ID is marked primary key, unique, required and not null, and it is not an identity
	''' column, so NewRecord callers must supply the ID value themselves. Title is limited to 150
	''' characters, Explantions maps to a text column, and concurrency is checked by binary
	''' checksum.
	''' </summary>
	Private Shared _DefinitionString as String = _
"<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>ID</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Date</columnName><columnUIName>Date</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>N</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Title</columnName><columnUIName>Title</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Explantions</columnName><columnUIName>Explantions</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>RecruitingCurrentOpenings</TableName><Version></Version><Owner></Owner><TableCodeName>RecruitingCurrentOpenings</TableCodeName><TableAliasName>RecruitingCurrentOpenings_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZenvoVo</AppShortName></XMLDefinition>"

End Class
End Namespace
