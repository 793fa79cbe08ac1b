Namespace Business
''' <summary>
''' Holds the table definition as XML, which the table class parses into its column list. Column
''' elements are in column order (ColumnNum 0 to 5), and that order sets the ColumnList indices.
''' EquipmentCode and CalibrationDate are both marked columnPK, so the key is composite.
''' EquipmentCode is also a foreign key to EquipmentTable, shown by Description. Both key columns
''' are required and not null. The other four are optional. Concurrency uses BinaryChecksum.
''' </summary>
Public Class EquipmentCalibrationDefinition
	
	''' <summary>
	''' Every caller gets this same shared string and builds its own definition object from it.
	''' </summary>
	Public Shared Function GetXMLString() as String
		' Returns the reference held by the shared field, so no XML is built or parsed here;
		' parsing is left to the caller. Because .NET strings are immutable, no caller can alter
		' the definition that other callers see, and repeated calls do no work beyond the one-time
		' initialization. Besides the columns, the XML names the table EquipmentCalibration with
		' alias EquipmentCalibration_, allows create, edit, delete and view with Source Database,
		' and gives each column a Priority one above its ColumnNum, so Priority runs 1 to 6. Any
		' edit to these values changes what every consumer of this string receives.
		Return _DefinitionString
	End Function
	
	''' <summary>
	''' Set once by the shared initializer, on first use of the class. Lengths are limits on the
	''' varchar columns, for example 15 characters for EquipmentCode and CalibrationNo. The text
	''' column Notes carries 2147483647, which is Int32.MaxValue. Changing a columnName or the
	''' column order here must match the database and the positional column accessors.
	''' </summary>
	Private Shared _DefinitionString as String = ("<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC"">"& _ 
		"<ColumnDefinition>"& _ 
		"<Column InternalName=""0"" Priority=""1"" ColumnNum=""0"">"& _ 
		"<columnName>EquipmentCode</columnName>"& _ 
		"<columnUIName>Equipment Code</columnUIName>"& _ 
		"<columnType>String</columnType>"& _ 
		"<columnDBType>varchar</columnDBType>"& _ 
		"<columnLengthSet>15</columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>Y</columnIndex>"& _ 
		"<columnUnique>Y</columnUnique>"& _ 
		"<columnFunction>notrim</columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>Y</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>Y</columnRequired>"& _ 
		"<columnNotNull>Y</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"<foreignKey>"& _ 
		"<columnFKName>FK_EquipmentCalibration_Equipment</columnFKName>"& _ 
		"<columnFKTable>GalveTor.Business.EquipmentTable, App_Code</columnFKTable>"& _ 
		"<columnFKOwner>dbo</columnFKOwner>"& _ 
		"<columnFKColumn>EquipmentCode</columnFKColumn>"& _ 
		"<columnFKColumnDisplay>Description</columnFKColumnDisplay>"& _ 
		"<foreignKeyType>Explicit</foreignKeyType>"& _ 
		"</foreignKey>"& _ 
		"</Column>"& _ 
		"<Column InternalName=""1"" Priority=""2"" ColumnNum=""1"">"& _ 
		"<columnName>CalibrationDate</columnName>"& _ 
		"<columnUIName>Calibration Date</columnUIName>"& _ 
		"<columnType>Date</columnType>"& _ 
		"<columnDBType>datetime</columnDBType>"& _ 
		"<columnLengthSet></columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>Y</columnIndex>"& _ 
		"<columnUnique>Y</columnUnique>"& _ 
		"<columnFunction>notrim</columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>Y</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>Y</columnRequired>"& _ 
		"<columnNotNull>Y</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"</Column>"& _ 
		"<Column InternalName=""2"" Priority=""3"" ColumnNum=""2"">"& _ 
		"<columnName>CalibrationTitle</columnName>"& _ 
		"<columnUIName>Calibration Title</columnUIName>"& _ 
		"<columnType>String</columnType>"& _ 
		"<columnDBType>varchar</columnDBType>"& _ 
		"<columnLengthSet>150</columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>N</columnIndex>"& _ 
		"<columnUnique>N</columnUnique>"& _ 
		"<columnFunction></columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>N</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>N</columnRequired>"& _ 
		"<columnNotNull>N</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"</Column>"& _ 
		"<Column InternalName=""3"" Priority=""4"" ColumnNum=""3"">"& _ 
		"<columnName>CalibrationNo</columnName>"& _ 
		"<columnUIName>Calibration Number</columnUIName>"& _ 
		"<columnType>String</columnType>"& _ 
		"<columnDBType>varchar</columnDBType>"& _ 
		"<columnLengthSet>15</columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>N</columnIndex>"& _ 
		"<columnUnique>N</columnUnique>"& _ 
		"<columnFunction></columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>N</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>N</columnRequired>"& _ 
		"<columnNotNull>N</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"</Column>"& _ 
		"<Column InternalName=""4"" Priority=""5"" ColumnNum=""4"">"& _ 
		"<columnName>CalibrationBy</columnName>"& _ 
		"<columnUIName>Calibration By</columnUIName>"& _ 
		"<columnType>String</columnType>"& _ 
		"<columnDBType>varchar</columnDBType>"& _ 
		"<columnLengthSet>80</columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>N</columnIndex>"& _ 
		"<columnUnique>N</columnUnique>"& _ 
		"<columnFunction></columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>N</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>N</columnRequired>"& _ 
		"<columnNotNull>N</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"</Column>"& _ 
		"<Column InternalName=""5"" Priority=""6"" ColumnNum=""5"">"& _ 
		"<columnName>Notes</columnName>"& _ 
		"<columnUIName>Notes</columnUIName>"& _ 
		"<columnType>Very Large String</columnType>"& _ 
		"<columnDBType>text</columnDBType>"& _ 
		"<columnLengthSet>2147483647</columnLengthSet>"& _ 
		"<columnDefault></columnDefault>"& _ 
		"<columnDBDefault></columnDBDefault>"& _ 
		"<columnIndex>N</columnIndex>"& _ 
		"<columnUnique>N</columnUnique>"& _ 
		"<columnFunction></columnFunction>"& _ 
		"<columnDBFormat></columnDBFormat>"& _ 
		"<columnPK>N</columnPK>"& _ 
		"<columnPermanent>N</columnPermanent>"& _ 
		"<columnComputed>N</columnComputed>"& _ 
		"<columnIdentity>N</columnIdentity>"& _ 
		"<columnReadOnly>N</columnReadOnly>"& _ 
		"<columnRequired>N</columnRequired>"& _ 
		"<columnNotNull>N</columnNotNull>"& _ 
		"<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>"& _ 
		"<columnTableAliasName></columnTableAliasName>"& _ 
		"</Column>"& _ 
		"</ColumnDefinition>"& _ 
		"<TableName>EquipmentCalibration</TableName>"& _ 
		"<Version></Version>"& _ 
		"<Owner></Owner>"& _ 
		"<TableCodeName>EquipmentCalibration</TableCodeName>"& _ 
		"<TableAliasName>EquipmentCalibration_</TableAliasName>"& _ 
		"<ConnectionName>DatabaseDocument1</ConnectionName>"& _ 
		"<canCreateRecords Source=""Database"">Y</canCreateRecords>"& _ 
		"<canEditRecords Source=""Database"">Y</canEditRecords>"& _ 
		"<canDeleteRecords Source=""Database"">Y</canDeleteRecords>"& _ 
		"<canViewRecords Source=""Database"">Y</canViewRecords>"& _ 
		"<ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>"& _ 
		"<AppShortName>GalveTor</AppShortName>"& _ 
		"</XMLDefinition>")
End Class
End Namespace
