' Holds the ProductPicture table definition as one fixed XML string and hands it out through a
' shared function. Nothing here parses or changes the string.
Namespace Business

   Public Class ProductPictureDefinition

      ''' <summary>
      ''' Returns the stored string unchanged on every call. Nothing in this class reassigns it, so
      ''' the result is the same each time.
      ''' </summary>
      Public Shared Function GetXMLString() As String
         Return _DefinitionString
      End Function

			''' <summary>
			''' Describes two columns. ProductCode is a varchar of length 30 that is the required,
			''' unique primary key, and also a foreign key to ProductTable's ProductCode, displayed
			''' by ProductName. Picture is an optional image column. The definition also allows
			''' create, edit, delete and view, uses BinaryChecksum for concurrency, and names the
			''' connection DatabaseDocument1. Doubled quotes are how a quote mark is written inside
			''' a Visual Basic string literal.
			''' </summary>
			Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>ProductCode</columnName><columnUIName>Product Code</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>30</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_ProductPicture_Product</columnFKName><columnFKTable>GalveTor.Business.ProductTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>ProductCode</columnFKColumn><columnFKColumnDisplay>ProductName</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Picture</columnName><columnUIName>Picture</columnUIName><columnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>ProductPicture</TableName><Version>1</Version><Owner></Owner><TableCodeName>ProductPicture</TableCodeName><TableAliasName>ProductPicture_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"

   End Class


End Namespace
