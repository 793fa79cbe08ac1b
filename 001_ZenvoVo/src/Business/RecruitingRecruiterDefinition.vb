' Carries the recruiter table's metadata as an embedded XML definition, which GetXMLString hands
' out unchanged. The XML lists three columns. RecruiterCode is a required, unique, indexed varchar
' of length 10, marked as the primary key and notrim. RecruiterName is an optional varchar of
' length 100, and Notes is an optional text column. The definition also names the table and its
' alias, allows records to be created, edited, deleted and viewed, and sets BinaryChecksum as the
' concurrency method.
#Region " Imports "

Option Strict On
Imports ZenvoVo.Data
Imports ZenvoVo.Business

#End Region

Namespace Business
Public Class RecruitingRecruiterDefinition

	''' <summary>
	''' Returns the same shared string on every call, so callers receive the definition text rather
	''' than a parsed structure and must parse it themselves.
	''' </summary>
	Public Shared Function GetXMLString() As String
		Return _DefinitionString
	End Function

	''' <summary>
	''' The Notes length of 2147483647 equals Int32.MaxValue, matching the unbounded text column
	''' type rather than a chosen size.
	''' </summary>
	Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>RecruiterCode</columnName><columnUIName>Recruiter Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>10</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>RecruiterName</columnName><columnUIName>Recruiter Name</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>100</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Notes</columnName><columnUIName>Notes</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>RecruitingRecruiter</TableName><Version></Version><Owner></Owner><TableCodeName>RecruitingRecruiter</TableCodeName><TableAliasName>RecruitingRecruiter_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZenvoVo</AppShortName></XMLDefinition>"
End Class
End Namespace
