Namespace Business

''' <summary>
''' Holds the MaintenanceMandatoryRequest column definition as one XML string. RequestID is the
''' identity key; the column order follows the indexes BaseMaintenanceMandatoryRequestTable reads.
''' </summary>
Public Class MaintenanceMandatoryRequestDefinition

	''' <summary>
	''' Shared and parameterless, so callers read the definition without creating an object. Other
	''' definitions refer to this table not through this string but by the type name
	''' "CyveNia.Business.MaintenanceMandatoryRequestTable, App_Code" in their columnFKTable.
	''' Renaming that table class would break those references, while this text would be unaffected.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' A string cannot be changed in place, so handing out the shared field needs no copy.
		Return _DefinitionString
	End Function

	''' <summary>
	''' RequestID is an identity, read-only and not required, so its value comes from the database
	''' on insert rather than from input. Only TypeCode, ProductCode and LocationCode carry foreign
	''' keys, shown through TypeName, ProductName and LocationName. GroupCode, EquipmentCode,
	''' DepartmentCode and CustomerCode are plain varchar columns. Every column has columnRequired
	''' N. RequestDetail is a text column whose length 2147483647 is Int32.MaxValue. RequestID and
	''' RequestDate leave columnLengthSet empty, since int and datetime take no length.
	''' </summary>
	Private Shared _DefinitionString As String _
		= "<XMLDefinition Type=""GENERIC"">" _
		& "<ColumnDefinition>" _
			& "<Column InternalName=""0"" ColumnNum=""0"">" _
				& "<columnName>RequestID</columnName>" _
				& "<columnUIName>Request</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>int</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnPK>Y</columnPK>" _
				& "<columnIdentity>Y</columnIdentity>" _
				& "<columnReadOnly>Y</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""1"" ColumnNum=""1"">" _
				& "<columnName>RequestTitle</columnName>" _
				& "<columnUIName>Request Title</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>150</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""2"" ColumnNum=""2"">" _
				& "<columnName>TypeCode</columnName>" _
				& "<columnUIName>Type Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>10</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<foreignKey>" _
					& "<columnFKTable>CyveNia.Business.MaintenanceTypeTable, App_Code</columnFKTable>" _
					& "<columnFKColumn>TypeCode</columnFKColumn>" _
					& "<columnFKColumnDisplay>TypeName</columnFKColumnDisplay>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""3"" ColumnNum=""3"">" _
				& "<columnName>GroupCode</columnName>" _
				& "<columnUIName>Group Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""4"" ColumnNum=""4"">" _
				& "<columnName>EquipmentCode</columnName>" _
				& "<columnUIName>Equipment Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>20</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""5"" ColumnNum=""5"">" _
				& "<columnName>SerialNo</columnName>" _
				& "<columnUIName>Serial No</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>30</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""6"" ColumnNum=""6"">" _
				& "<columnName>CustomerCode</columnName>" _
				& "<columnUIName>Customer Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>20</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""7"" ColumnNum=""7"">" _
				& "<columnName>ProductCode</columnName>" _
				& "<columnUIName>Product Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>30</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<foreignKey>" _
					& "<columnFKTable>CyveNia.Business.ProductTable, App_Code</columnFKTable>" _
					& "<columnFKColumn>ProductCode</columnFKColumn>" _
					& "<columnFKColumnDisplay>ProductName</columnFKColumnDisplay>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""8"" ColumnNum=""8"">" _
				& "<columnName>DepartmentCode</columnName>" _
				& "<columnUIName>Department Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>10</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""9"" ColumnNum=""9"">" _
				& "<columnName>LocationCode</columnName>" _
				& "<columnUIName>Location Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<foreignKey>" _
					& "<columnFKTable>CyveNia.Business.MaintenanceLocationTable, App_Code</columnFKTable>" _
					& "<columnFKColumn>LocationCode</columnFKColumn>" _
					& "<columnFKColumnDisplay>LocationName</columnFKColumnDisplay>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""10"" ColumnNum=""10"">" _
				& "<columnName>RequestDate</columnName>" _
				& "<columnUIName>Request Date</columnUIName>" _
				& "<columnType>Date</columnType>" _
				& "<columnDBType>datetime</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""11"" ColumnNum=""11"">" _
				& "<columnName>RequestBy</columnName>" _
				& "<columnUIName>Request By</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>50</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""12"" ColumnNum=""12"">" _
				& "<columnName>Priority</columnName>" _
				& "<columnUIName>Priority</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>10</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""13"" ColumnNum=""13"">" _
				& "<columnName>RequestDetail</columnName>" _
				& "<columnUIName>Request Detail</columnUIName>" _
				& "<columnType>Very Large String</columnType>" _
				& "<columnDBType>text</columnDBType>" _
				& "<columnLengthSet>2147483647</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""14"" ColumnNum=""14"">" _
				& "<columnName>Status</columnName>" _
				& "<columnUIName>Status</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>20</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
		& "</ColumnDefinition>" _
		& "<TableName>MaintenanceMandatoryRequest</TableName>" _
		& "<TableCodeName>MaintenanceMandatoryRequest</TableCodeName>" _
		& "<TableAliasName>MaintenanceMandatoryRequest_</TableAliasName>" _
		& "<ConnectionName>DatabaseDocument1</ConnectionName>" _
		& "</XMLDefinition>"

End Class

End Namespace
