' Holds the fixed XML description of the CustomerTask table and hands it out through one shared
' function. The string lists seven columns in order, followed by table-level settings: the table
' name, connection name, create/edit/delete/view permissions and a BinaryChecksum concurrency
' method. In the pattern shown for the address table, a table class passes a string like this to
' XmlTableDefinition.InitializeTableDefinition and then reads columns by position from ColumnList.
' That means the order of the Column elements is a contract with any such class. Nothing here
' parses or checks the XML; a malformed string would only fail where it gets parsed.
Namespace Business
''' <summary>
''' Has only shared members, so callers use CustomerTaskDefinition.GetXMLString() without creating
''' an instance.
''' </summary>
Public Class CustomerTaskDefinition
	''' <summary>
	''' Returns the shared field as it is, with no parsing or copying. Every call gets the same
	''' string, so repeated table initializations all see one definition.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' VB runs shared field initializers before any shared member is first used, so the
		' concatenated string is already built when this line reads it.
		Return _DefinitionString
	End Function
	
	''' <summary>
	''' Columns appear in ColumnNum order 0 to 6: CustomerCode, TaskID, TaskDescription, TaskDate,
	''' CustomerContact, SalesRepresentative and Explanations. A position-based accessor such as
	''' ColumnList(1) would therefore return TaskID, and inserting or reordering Column elements
	''' shifts every later index. Both CustomerCode and TaskID are marked columnPK Y, so a record's
	''' key spans two columns. TaskID is an int marked identity, computed and read-only, so its
	''' value comes from the database, not the caller. CustomerCode is required and not null, and
	''' its foreignKey block points at CustomerCode in the customer table class, displaying
	''' CustomerTitle. The Explanations length 2147483647 equals Int32.MaxValue for a text column.
	''' </summary>
	private Shared _DefinitionString As String = _
        "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" T" & _
        "ype=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priorit" & _
        "y=""1"" ColumnNum=""0""><columnName>CustomerCode</columnName><column" & _
        "UIName Source=""User"">Customer Code</columnUIName><columnType>String" & _
        "</columnType><columnDBType>varchar</columnDBType><columnLengthSet>20" & _
        "</columnLengthSet><columnDefault></columnDefault><columnDBDefault So" & _
        "urce=""User""></columnDBDefault><columnIndex>Y</columnIndex><columnUn" & _
        "ique>Y</columnUnique><columnFunction>notrim,</columnFunction><column" & _
        "DBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</" & _
        "columnPermanent><columnComputed>N</columnComputed><columnIdentity>N<" & _
        "/columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y<" & _
        "/columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>" & _
        "%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTabl" & _
        "eAliasName><foreignKey><columnFKName>FK_CustomerTask_Customer</colum" & _
        "nFKName><columnFKTable>GalveTor.Business.CustomerTable, App_Code</c" & _
        "olumnFKTable><columnFKOwner></columnFKOwner><columnFKColumn>Customer" & _
        "Code</columnFKColumn><columnFKColumnDisplay>CustomerTitle</columnFKC" & _
        "olumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey><" & _
        "columnCodeName></columnCodeName><InternalName>0</InternalName><colum" & _
        "nTableClassName></columnTableClassName></Column><Column InternalName" & _
        "=""1"" Priority=""2"" ColumnNum=""1""><columnName>TaskID</columnName><" & _
        "columnUIName>Task</columnUIName><columnType>Number</columnType><colum" & _
        "nDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><col" & _
        "umnDefault></columnDefault><columnDBDefault></columnDBDefault><colum" & _
        "nIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>" & _
        "notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y<" & _
        "/columnPK><columnPermanent>N</columnPermanent><columnComputed>Y</col" & _
        "umnComputed><columnIdentity>Y</columnIdentity><columnReadOnly>Y</col" & _
        "umnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</colu" & _
        "mnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><colu" & _
        "mnTableAliasName></columnTableAliasName></Column><Column InternalNam" & _
        "e=""2"" Priority=""3"" ColumnNum=""2""><columnName>TaskDescription</colu" & _
        "mnName><columnUIName>Task Description</columnUIName><columnType>Strin" & _
        "g</columnType><columnDBType>varchar</columnDBType><columnLengthSet>1" & _
        "50</columnLengthSet><columnDefault></columnDefault><columnDBDefault>" & _
        "</columnDBDefault><columnIndex>Y</columnIndex><columnUnique>N</colum" & _
        "nUnique><columnFunction></columnFunction><columnDBFormat></columnDBF" & _
        "ormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><col" & _
        "umnComputed>N</columnComputed><columnIdentity>N</columnIdentity><col" & _
        "umnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><col" & _
        "umnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</colum" & _
        "nVisibleWidth><columnTableAliasName></columnTableAliasName></Column>" & _
        "<Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>" & _
        "TaskDate</columnName><columnUIName>Task Date</columnUIName><columnTy" & _
        "pe>Date</columnType><columnDBType>datetime</columnDBType><columnLeng" & _
        "thSet></columnLengthSet><columnDefault></columnDefault><columnDBDefa" & _
        "ult></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</c" & _
        "olumnUnique><columnFunction>notrim</columnFunction><columnDBFormat><" & _
        "/columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPerm" & _
        "anent><columnComputed>N</columnComputed><columnIdentity>N</columnIde" & _
        "ntity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnReq" & _
        "uired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAU" & _
        "LT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName>" & _
        "</Column><Column InternalName=""4"" Priority=""5"" ColumnNum=""4""><colum" & _
        "nName>CustomerContact</columnName><columnUIName>Customer Contact</co" & _
        "lumnUIName><columnType>String</columnType><columnDBType>varchar</col" & _
        "umnDBType><columnLengthSet>50</columnLengthSet><columnDefault></colu" & _
        "mnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIn" & _
        "dex><columnUnique>N</columnUnique><columnFunction></columnFunction><" & _
        "columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanen" & _
        "t>N</columnPermanent><columnComputed>N</columnComputed><columnIdentit" & _
        "y>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequire" & _
        "d>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWid" & _
        "th>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnT" & _
        "ableAliasName></Column><Column InternalName=""5"" Priority=""6"" Column" & _
        "Num=""5""><columnName>SalesRepresentative</columnName><columnUIName>S" & _
        "ales Representative</columnUIName><columnType>String</columnType><co" & _
        "lumnDBType>varchar</columnDBType><columnLengthSet>50</columnLengthSe" & _
        "t><columnDefault></columnDefault><columnDBDefault></columnDBDefault>" & _
        "<columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFun" & _
        "ction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N<" & _
        "/columnPK><columnPermanent>N</columnPermanent><columnComputed>N</col" & _
        "umnComputed><columnIdentity>N</columnIden" & _
        "tity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequ" & _
        "ired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAUL" & _
        "T%</columnVisibleWidth><columnTableAliasName></columnTableAliasName>" & _
        "</Column><Column InternalName=""6"" Priority=""7"" ColumnNum=""6""><colum" & _
        "nName>Explanations</columnName><columnUIName>Explanations</columnUIN" & _
        "ame><columnType>Very Large String</columnType><columnDBType>text</co" & _
        "lumnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefau" & _
        "lt></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N" & _
        "</columnIndex><columnUnique>N</columnUnique><columnFunction></columnF" & _
        "unction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><colum" & _
        "nPermanent>N</columnPermanent><columnComputed>N</columnComputed><col" & _
        "umnIdentity>N</columnIdentity><columnRead" & _
        "Only>N</columnReadOnly><columnRequired>N</columnRequired><columnNotN" & _
        "ull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibl" & _
        "eWidth><columnTableAliasName></columnTableAliasName></Column></Column" & _
        "Definition><TableName>CustomerTask</TableName><Version>2</Version><O" & _
        "wner></Owner><TableCodeName>CustomerTask</TableCodeName><TableAliasN" & _
        "ame>CustomerTask_</TableAliasName><ConnectionName>DatabaseDocument1<" & _
        "/ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRec" & _
        "ords><canEditRecords Source=""Database"">Y</canEditRecords><canDelete" & _
        "Records Source=""Database"">Y</canDeleteRecords><canViewRecords Sourc" & _
        "e=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</C" & _
        "oncurrencyMethod><AppShortName>GalveTor</AppShortName></XMLDefiniti" & _
        "on>"
End Class

End Namespace
