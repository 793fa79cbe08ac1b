Namespace Business

''' <summary>
''' Holds the MaintenanceMandatoryRequestBreakdown column definition as one XML string. The key is
''' the request and the breakdown code together.
''' </summary>
Public Class MaintenanceMandatoryRequestBreakdownDefinition

	''' <summary>
	''' Every call returns the same shared string. BaseMaintenanceMandatoryRequestBreakdownTable
	''' reads it once per table object, in a field initializer.
	''' </summary>
	Public Shared Function GetXMLString() As String
		Return _DefinitionString
	End Function

	''' <summary>
	''' Both key columns are required and neither is an identity, so a row's key comes wholly from
	''' its request and its breakdown code. Under that key a request can hold each breakdown code at
	''' most once. RequestID points at MaintenanceMandatoryRequestTable and shows RequestTitle, and
	''' BreakdownCode points at MaintenanceBreakdownTable and shows BreakdownName. The table class
	''' reads column 0 as a NumberColumn and columns 1 and 2 as StringColumns, so the order and
	''' columnType values here must stay in step with those casts.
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
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>Y</columnRequired>" _
				& "<foreignKey>" _
					& "<columnFKTable>CyveNia.Business.MaintenanceMandatoryRequestTable, App_Code</columnFKTable>" _
					& "<columnFKColumn>RequestID</columnFKColumn>" _
					& "<columnFKColumnDisplay>RequestTitle</columnFKColumnDisplay>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""1"" ColumnNum=""1"">" _
				& "<columnName>BreakdownCode</columnName>" _
				& "<columnUIName>Breakdown Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnPK>Y</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>Y</columnRequired>" _
				& "<foreignKey>" _
					& "<columnFKTable>CyveNia.Business.MaintenanceBreakdownTable, App_Code</columnFKTable>" _
					& "<columnFKColumn>BreakdownCode</columnFKColumn>" _
					& "<columnFKColumnDisplay>BreakdownName</columnFKColumnDisplay>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""2"" ColumnNum=""2"">" _
				& "<columnName>Explanation</columnName>" _
				& "<columnUIName>Explanation</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>250</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
		& "</ColumnDefinition>" _
		& "<TableName>MaintenanceMandatoryRequestBreakdown</TableName>" _
		& "<TableCodeName>MaintenanceMandatoryRequestBreakdown</TableCodeName>" _
		& "<TableAliasName>MaintenanceMandatoryRequestBreakdown_</TableAliasName>" _
		& "<ConnectionName>DatabaseDocument1</ConnectionName>" _
		& "</XMLDefinition>"

End Class

End Namespace
