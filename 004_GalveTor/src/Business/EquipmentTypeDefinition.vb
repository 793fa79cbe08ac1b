Imports BaseClasses.Data

Namespace Business
''' <summary>
''' Schema for the EquipmentType table. TypeCode is the primary key: varchar(10), required and not
''' trimmed. TypeName is an optional varchar(100). Notes is a text column; 2147483647 is
''' Int32.MaxValue, so its length is effectively unbounded. ColumnNum 0 to 2 fixes the index each
''' column has in ColumnList, so reordering columns here moves those indexes.
''' </summary>
Public Class EquipmentTypeDefinition

#Region " XML Table Definition "
	''' <summary>
	''' Besides the columns, the string marks TypeCode as indexed and unique as well as the key,
	''' gives every column an empty default, and leaves each visible width as the %ISD_DEFAULT%
	''' placeholder. It binds the table to the connection named DatabaseDocument1 under the alias
	''' EquipmentType_. It allows create, edit, delete and view, with Database as the source of each
	''' permission, and sets BinaryChecksum as the concurrency method. Doubled quotes are how Visual
	''' Basic escapes a quote inside a literal, so the parsed XML has single quote characters around
	''' each attribute value.
	''' </summary>
	Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>TypeCode</columnName><columnUIName>Type Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>10</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>TypeName</columnName><columnUIName>Type Name</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>100</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Notes</columnName><columnUIName>Notes</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>EquipmentType</TableName><Version></Version><Owner></Owner><TableCodeName>EquipmentType</TableCodeName><TableAliasName>EquipmentType_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"

	''' <summary>
	''' Every call returns the same shared string.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' The field is Private and nothing in this class reassigns it, so this method is the only
		' way the definition leaves the class, and it hands out the value the initializer set. A
		' .NET String is immutable, so a caller that edits the returned value builds a new string.
		' The shared definition stays the same for later callers.
		Return EquipmentTypeDefinition._DefinitionString
	End Function

#End Region
End Class
End Namespace
