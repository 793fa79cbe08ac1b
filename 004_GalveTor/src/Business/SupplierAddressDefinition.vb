Imports Microsoft.VisualBasic

Namespace Business

''' <summary>
''' Holds the stored column definition of the SupplierAddress table as one XML string. It has no
''' members other than the accessor and that string.
''' </summary>
Public Class SupplierAddressDefinition
	''' <summary>
	''' The string is handed back raw. Nothing here parses or checks it, so a caller that needs
	''' column names, lengths or key flags must load it as XML itself. The field is Shared and has
	''' an initializer, so it is set before any Shared member of the class runs. The first call
	''' therefore already sees the full text, even though the field is declared below this method.
	''' Every call returns that one string, and .NET strings cannot be changed, so no caller can
	''' alter what later calls receive.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' Nothing in this class reassigns _DefinitionString after its initializer runs, so every
		' call returns the same text.
		Return _DefinitionString
	End Function
	''' <summary>
	''' The literal pieces break mid-word and mid-tag, so check any edit against the joined text;
	''' each doubled quote becomes one quote in the XML. The text lists eleven Column elements whose
	''' InternalName and ColumnNum run 0 to 10, with Priority one higher; City, for example, is 5, 5
	''' and 6. SupplierCode and AddressTitle are the only columns marked columnPK, required and not
	''' null, so together they form the key. SupplierCode also carries a foreignKey to SupplierCode
	''' of the SupplierTable type. After the columns come flags allowing create, edit, delete and
	''' view, and BinaryChecksum as concurrency method.
	''' </summary>
	Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""" &
	 "><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName" &
	 ">SupplierCode</columnName><columnUIName>Supplier Code</columnUIName><columnType>String<" &
	 "/columnType><columnDBType>varchar</columnDBType><columnLengthSet>20</columnLengthSet>" &
	 "<columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</col" &
	 "umnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><column" &
	 "DBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><" &
	 "columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N<" &
	 "/columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><co" &
	 "lumnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTable" &
	 "AliasName><foreignKey><columnFKName>FK_SupplierAddress_Supplier</columnFKName><column" &
	 "FKTable>GalveTor.Business.SupplierTable, App_Code</columnFKTable><columnFKOwner>dbo<" &
	 "/columnFKOwner><columnFKColumn>SupplierCode</columnFKColumn><columnFKColumnDisplay></" &
	 "columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column>" &
	 "<Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>AddressTitle</colu" &
	 "mnName><columnUIName>Address Title</columnUIName><columnType>String</columnType><colum" &
	 "nDBType>varchar</columnDBType><columnLengthSet>100</columnLengthSet><columnDefault></c" &
	 "olumnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUni" &
	 "que>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBF" &
	 "ormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</col" &
	 "umnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><colum" &
	 "nRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_D" &
	 "EFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Col" &
	 "umn InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Street</columnName><colum" &
	 "nUIName>Street</columnUIName><columnType>String</columnType><columnDBType>varchar</co" &
	 "lumnDBType><columnLengthSet>80</columnLengthSet><columnDefault></columnDefault><column" &
	 "DBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique>" &
	 "<columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnP" &
	 "K><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentit" &
	 "y>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequire" &
	 "d><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidt" &
	 "h><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Prior" &
	 "ity=""4"" ColumnNum=""3""><columnName>Street2</columnName><columnUIName>Street 2</columnUI" &
	 "Name><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthS" &
	 "et>80</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefau" &
	 "lt><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnF" &
	 "unction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</col" &
	 "umnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><colu" &
	 "mnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</colum" &
	 "nNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName><" &
	 "/columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><co" &
	 "lumnName>State</columnName><columnUIName>State</columnUIName><columnType>USA State</co" &
	 "lumnType><columnDBType>varchar</columnDBType><columnLengthSet>10</columnLengthSet><colu" &
	 "mnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnInd" &
	 "ex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></co" &
	 "lumnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed" &
	 ">N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly" &
	 "><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth" &
	 ">%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Colu" &
	 "mn><Column InternalName=""5"" Priority=""6"" ColumnNum=""5""><columnName>City</columnName><c" &
	 "olumnUIName>City</columnUIName><columnType>String</columnType><columnDBType>varchar</" &
	 "columnDBType><columnLengthSet>20</columnLengthSet><columnDefault></columnDefault><colum" &
	 "nDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique" &
	 "><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnP" &
	 "K><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentit" &
	 "y>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequire" &
	 "d><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidt" &
	 "h><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""6"" Priori" &
	 "ty=""7"" ColumnNum=""6""><columnName>Telephone</columnName><columnUIName>Telephone</colum" &
	 "nUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLeng" &
	 "thSet>15</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDe" &
	 "fault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></colu" &
	 "mnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</" &
	 "columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><c" &
	 "olumnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</co" &
	 "lumnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasNam" &
	 "e></columnTableAliasName></Column><Column InternalName=""7"" Priority=""8"" ColumnNum=""7""" &
	 "><columnName>Telephone2</columnName><columnUIName>Telephone 2</columnUIName><columnTyp" &
	 "e>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>15</columnLe" &
	 "ngthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex" &
	 ">N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><column" &
	 "DBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><c" &
	 "olumnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</c" &
	 "olumnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><colum" &
	 "nVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAli" &
	 "asName></Column><Column InternalName=""8"" Priority=""9"" ColumnNum=""8""><columnName>Fax</c" &
	 "olumnName><columnUIName>Fax</columnUIName><columnType>String</columnType><columnDBType" &
	 ">varchar</columnDBType><columnLengthSet>15</columnLengthSet><columnDefault></columnDefa" &
	 "ult><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</co" &
	 "lumnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK" &
	 ">N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><co" &
	 "lumnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</co" &
	 "lumnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</column" &
	 "VisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalNam" &
	 "e=""9"" Priority=""10"" ColumnNum=""9""><columnName>ZipCode</columnName><columnUIName>ZIP C" &
	 "ode</columnUIName><columnType>USA Zip Code</columnType><columnDBType>varchar</columnDB" &
	 "Type><columnLengthSet>10</columnLengthSet><columnDefault></columnDefault><columnDBDefa" &
	 "ult></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><column" &
	 "Function></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><colum" &
	 "nPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</col" &
	 "umnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><colum" &
	 "nNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><colum" &
	 "nTableAliasName></columnTableAliasName></Column><Column InternalName=""10"" Priority=""11" &
	 """ ColumnNum=""10""><columnName>Country</columnName><columnUIName>Country</columnUIName>" &
	 "<columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>2" &
	 "0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><" &
	 "columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunct" &
	 "ion><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnP" &
	 "ermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnRe" &
	 "adOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNot" &
	 "Null><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></col" &
	 "umnTableAliasName></Column></ColumnDefinition><TableName>SupplierAddress</TableName><" &
	 "Version></Version><Owner></Owner><TableCodeName>SupplierAddress</TableCodeName><Table" &
	 "AliasName>SupplierAddress_</TableAliasName><ConnectionName>DatabaseDocument1</Connecti" &
	 "onName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=" &
	 """Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><c" &
	 "anViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</Con" &
	 "currencyMethod><AppShortName>GalveTor</AppShortName></XMLDefinition>"
End Class

End Namespace
