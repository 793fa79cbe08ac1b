' Holds the column and table metadata for the ApplicantExperiance table as one XML string and
' hands it out through a single shared accessor. The XML lists five columns in order: ID, Date1,
' Date2, Experiance and Explanation. For each it gives the UI caption, logical and database types,
' length and key flags. Table-level settings follow, such as the connection name, the create,
' edit, delete and view permissions and the concurrency method. No parsing happens here. Whatever
' reads GetXMLString interprets the markup, so element names and values must keep the exact shape
' that reader expects.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports ZenvoVo.Business

#End Region


Namespace Business

#Region "ApplicantExperianceDefinition Class"

	''' <summary>
	''' The ApplicantExperianceDefinition class is a code-generated class containing column definitions. 
	''' </summary>
	''' <remarks></remarks>
	Public Class ApplicantExperianceDefinition
	
		''' <summary>
		''' Both ID and Date1 carry columnPK Y, so a row is identified by the pair rather than by ID
		''' alone. An applicant with ID 7 can hold several experience rows as long as each has a
		''' different Date1, while a second row with ID 7 and the same Date1 would clash on the key.
		''' ID also declares a foreign key to the ID column of ApplicantTable, displayed through its
		''' FullName column. Date2, Experiance and Explanation are optional. Experiance is capped at
		''' 150 characters, and Explanation is a text column whose length is given as 2147483647,
		''' the largest Int32 value. Quotes inside the literal are doubled as VB requires, so edits
		''' must keep that escaping.
		''' </summary>
		Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>ID</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_ApplicantExperiance_Applicant</columnFKName><columnFKTable>ZenvoVo.Business.ApplicantTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>ID</columnFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Date1</columnName><columnUIName>Date 1</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Date2</columnName><columnUIName>Date 2</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Experiance</columnName><columnUIName>Experiance</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>150</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><columnName>Explanation</columnName><columnUIName>Explanation</columnUIName><columnType>Very Large String</columnType><columnDBType>text</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>ApplicantExperiance</TableName><Version></Version><Owner></Owner><TableCodeName>ApplicantExperiance</TableCodeName><TableAliasName>ApplicantExperiance_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZenvoVo</AppShortName></XMLDefinition>"

		''' <summary> 
		''' GetXMLString method returns the XML Definition
		''' </summary>
		''' <returns>Returns a string containing the XML Definition of the table</returns>
		''' <remarks></remarks>
		Public Shared Function GetXMLString() As String
			
			' Returns the same shared string on every call. .NET strings are immutable, so a
			' caller cannot change the definition through the returned reference.
			Return _DefinitionString
		End Function
		
	End Class

#End Region

End Namespace
