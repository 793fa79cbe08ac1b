' Supplies the column and table definition of the ApplicantQualification table as one fixed XML
' string, returned by GetXMLString. The definition gives a two-column primary key of ID and
' QualificationCode, where each key column is also an explicit foreign key. It also has two
' optional data columns, Degree and Explanations, with access flags that allow create, edit,
' delete and view. The only state is the shared string, which is set when the class initializes
' its shared fields, before GetXMLString can return it.
#Region " Imports statements "

Imports System

Imports BaseClasses
Imports BaseClasses.Data

#End Region

#Region " ApplicantQualificationDefinition "

Namespace Business

''' <summary>
''' Only shared members are declared here, so an instance made through the implicit public
''' parameterless constructor carries no state and adds nothing to calling GetXMLString on the
''' class.
''' </summary>
Public Class ApplicantQualificationDefinition
    
#Region " GetXML "
    '''<summary>
    ''' Provides the definition of the table.
    '''</summary>
Public Shared Function GetXMLString() As String
	 ' Every call returns the same shared string, and no parsing happens here, so any consumer
	 ' must read the XML itself. Because .NET strings are immutable, a caller cannot change the
	 ' definition that other callers see.
	 Return _DefinitionString
End Function
#Region " DefinitionString "
    
''' <summary>
''' Inner quotes are doubled because that is how a Visual Basic literal writes one quote character.
''' ID (int) points to ApplicantTable.ID and shows FullName, and QualificationCode (varchar 20)
''' points to RecruitingQualificationTable.QualificationCode and shows QualificationName. Both are
''' required, not null, indexed and marked PK, so a row is identified by the pair. Degree is a
''' nullable smallint, and Explanations is nullable text with length 2147483647, which equals
''' Int32.MaxValue. Concurrency is declared as BinaryChecksum. Edits must keep the XML well formed
''' and the Y or N flag values.
''' </summary>
Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>ID</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_ApplicantQualification_Applicant</columnFKName><columnFKTable>ZenvoVo.Business.ApplicantTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>ID</columnFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>QualificationCode</columnName><columnUIName>Qualification Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_ApplicantQualification_RecruitingQualification</columnFKName><columnFKTable>ZenvoVo.Business.RecruitingQualificationTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>QualificationCode</columnFKColumn><columnFKColumnDisplay>QualificationName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Degree</columnName><columnUIName>Degree</columnUIName><columnType>Number</columnType><columnDBType>smallint</columnDBType><columnLengthSet>5.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Explanations</columnName><columnUIName>Explanations</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>ApplicantQualification</TableName><Version></Version><Owner></Owner><TableCodeName>ApplicantQualification</TableCodeName><TableAliasName>ApplicantQualification_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZenvoVo</AppShortName></XMLDefinition>"

#End Region
#End Region
End Class

End Namespace

#End Region
