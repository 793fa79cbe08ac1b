' Holds a fixed XML description of the RecruitingJobQualification table and hands it back as a
' string. The description lists three columns in ColumnNum order 0, 1, 2. JobCode (varchar, length
' 20) and QualificationCode (varchar, length 10) are both marked as primary-key, indexed, required
' and not-null. Degree is an optional smallint. It also names the connection, marks create, edit,
' delete and view as allowed, and sets BinaryChecksum as the concurrency method.
Imports System
Imports BaseClasses

Namespace Business

''' <summary>
''' Exposes the definition through shared members alone and keeps no instance state, so callers
''' never need an instance.
''' </summary>
Public Class RecruitingJobQualificationDefinition


''' <summary>
''' Returns the stored string itself rather than a parsed form, so every caller gets identical text.
''' Anyone reading column metadata from it must parse the XML themselves.
''' </summary>
Public Shared Function GetXMLString() As String
    Return _DefinitionString
End Function 'GetXMLString

''' <summary>
''' A shared field, set once for the class and used by every call to GetXMLString. The doubled
''' quotes are Visual Basic's escape for a quote inside a literal, so attribute values reach callers
''' in single quote marks. Nothing here checks this text against the real table, so a schema change
''' must be mirrored by editing it.
''' </summary>
Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>JobCode</columnName><columnUIName>Job Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>QualificationCode</columnName><columnUIName>Qualification Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>10</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Degree</columnName><columnUIName>Degree</columnUIName><columnType>Number</columnType><columnDBType>smallint</columnDBType><columnLengthSet>5.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>RecruitingJobQualification</TableName><Version></Version><Owner></Owner><TableCodeName>RecruitingJobQualification</TableCodeName><TableAliasName>RecruitingJobQualification_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZenvoVo</AppShortName></XMLDefinition>"
End Class
End Namespace
