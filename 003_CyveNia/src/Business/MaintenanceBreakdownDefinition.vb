Namespace Business

''' <summary>
''' Holds the MaintenanceBreakdown column definition as one XML string: the breakdown codes a
''' request's breakdown rows choose from.
''' </summary>
Public Class MaintenanceBreakdownDefinition

	''' <summary>
	''' Called from the field initializer in BaseMaintenanceBreakdownTable, so every table object
	''' parses this same shared text and it is never rebuilt per call.
	''' </summary>
	Public Shared Function GetXMLString() As String
		Return _DefinitionString
	End Function

	''' <summary>
	''' BreakdownCode is the only key column. Its varchar length of 15 matches BreakdownCode in
	''' MaintenanceMandatoryRequestBreakdown, which points here by foreign key and shows
	''' BreakdownName as the display text. The ConnectionName value is what the table reads through
	''' GetConnectionName and copies to its SQL adapter.
	''' </summary>
	Private Shared _DefinitionString As String _
		= "<XMLDefinition Type=""GENERIC"">" _
		& "<ColumnDefinition>" _
			& "<Column InternalName=""0"" ColumnNum=""0"">" _
				& "<columnName>BreakdownCode</columnName>" _
				& "<columnUIName>Breakdown Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnPK>Y</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>Y</columnRequired>" _
			& "</Column>" _
			& "<Column InternalName=""1"" ColumnNum=""1"">" _
				& "<columnName>BreakdownName</columnName>" _
				& "<columnUIName>Breakdown Name</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>150</columnLengthSet>" _
				& "<columnPK>N</columnPK>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
			& "</Column>" _
		& "</ColumnDefinition>" _
		& "<TableName>MaintenanceBreakdown</TableName>" _
		& "<TableCodeName>MaintenanceBreakdown</TableCodeName>" _
		& "<TableAliasName>MaintenanceBreakdown_</TableAliasName>" _
		& "<ConnectionName>DatabaseDocument1</ConnectionName>" _
		& "</XMLDefinition>"

End Class

End Namespace
