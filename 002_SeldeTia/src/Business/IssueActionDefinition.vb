Option Strict On

Imports System
Imports System.Web

Imports BaseClasses.Data


Namespace Business
''' <summary>
''' Holds the XML definition of the IssueAction table that the table classes parse to build columns,
''' keys and the connection name.
''' </summary>
Public Class IssueActionDefinition

	''' <summary>
	''' The key is composite: IssueID and ActionDate are both primary key columns, so one issue can
	''' hold several actions as long as their dates differ. IssueID is also a foreign key to the
	''' Issue table and displays the issue's CustomerCode. ActionDescription is a text column, and
	''' the three Attachment columns are image columns; all four may be null. The column order fixes
	''' the ColumnList indexes 0 to 5. Records use the DatabaseDocument1 connection and
	''' BinaryChecksum concurrency.
	''' </summary>
	Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>IssueID</columnName><columnUIName>Issue</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_IssueAction_Issue</columnFKName><columnFKTable>SeldeTia.Business.IssueTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>IssueID</columnFKColumn><columnFKColumnDisplay>CustomerCode</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>ActionDate</columnName><columnUIName>Action Date</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>ActionDescription</columnName><columnUIName>Action Description</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Attachment1</columnName><columnUIName>Attachment 1</columnUIName><columnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><columnName>Attachment2</columnName><columnUIName>Attachment 2</columnUIName><columnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""5"" Priority=""6"" ColumnNum=""5""><columnName>Attachment3</columnName><columnUIName>Attachment 3</columnUIName><columnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>IssueAction</TableName><Version></Version><Owner></Owner><TableCodeName>IssueAction</TableCodeName><TableAliasName>IssueAction_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>SeldeTia</AppShortName></XMLDefinition>"
	
	''' <summary>
	''' Returns the shared string itself, so every caller parses the same definition.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' Because .NET strings are immutable, no caller can change the definition that later
		' callers receive, and the field is never reassigned in this class, so the result is never
		' Nothing. The text comes back exactly as written, unparsed and unvalidated: the
		' %ISD_DEFAULT% placeholders and empty elements are not substituted, and malformed XML
		' would only fail in the code that parses it. Changing a column here means editing the
		' literal; its ColumnNum and InternalName values must stay in step with the ColumnList
		' indexes that the table classes use.
		return _DefinitionString
	End Function
End Class

End Namespace
