' Holds the table metadata for CustomerTree as one XML text and hands it out unchanged through a
' single shared accessor. The XML lists six columns with ColumnNum 0 to 5, and each column's
' Priority is one higher than its ColumnNum. It also carries table-level settings: code and alias
' names, the connection name, create, edit, delete and view permissions all set to Y, and
' BinaryChecksum as the concurrency method. Nothing here parses or validates the XML, so whatever
' reads it gets exactly the text built below. Any change to the database table has to be mirrored
' by hand in this string.
Namespace Business


''' <summary>
''' Has only shared members and no instance state, so callers use the type name directly; creating
''' an instance gives access to nothing more.
''' </summary>
Public Class CustomerTreeDefinition

  ''' <summary>
  ''' Returns the same string reference on every call; because .NET strings are immutable, callers
  ''' cannot alter the definition through it, and the text stays identical for the life of the
  ''' application domain.
  ''' </summary>
  Public Shared Function GetXMLString() As String
    ' The shared field is set by the type's initializer before this first read, even though it is
    ' declared below this method, so the result is never Nothing.
    Return _DefinitionString
  End Function

  ''' <summary>
  ''' Built from concatenated literals, where each doubled quote becomes one quote in the XML. ID is
  ''' the only key, identity, computed, read-only, required and not-null column, so its value comes
  ''' from the database. PARENT_ID, labelled Parent, is a non-indexed int that may be null. Category
  ''' is an indexed varchar of 150 and Owner a varchar of 50, and Created is a datetime. Note is a
  ''' text column whose length 2147483647 equals Int32.MaxValue. Only ID and Created carry the
  ''' notrim function.
  ''' </summary>
  Private Shared _DefinitionString As String = _
    "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC"">" & _
    "<ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0"">" & _
    "<columnName>ID</columnName>" & _
    "<columnUIName>ID</columnUIName>" & _
    "<columnType>Number</columnType>" & _
    "<columnDBType>int</columnDBType>" & _
    "<columnLengthSet>10.0</columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>Y</columnIndex>" & _
    "<columnUnique>Y</columnUnique>" & _
    "<columnFunction>notrim</columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>Y</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>Y</columnComputed>" & _
    "<columnIdentity>Y</columnIdentity>" & _
    "<columnReadOnly>Y</columnReadOnly>" & _
    "<columnRequired>Y</columnRequired>" & _
    "<columnNotNull>Y</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column>" & _
    "<Column InternalName=""1"" Priority=""2"" ColumnNum=""1"">" & _
    "<columnName>PARENT_ID</columnName>" & _
    "<columnUIName>Parent</columnUIName>" & _
    "<columnType>Number</columnType>" & _
    "<columnDBType>int</columnDBType>" & _
    "<columnLengthSet>10.0</columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>N</columnIndex>" & _
    "<columnUnique>N</columnUnique>" & _
    "<columnFunction></columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>N</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>N</columnComputed>" & _
    "<columnIdentity>N</columnIdentity>" & _
    "<columnReadOnly>N</columnReadOnly>" & _
    "<columnRequired>N</columnRequired>" & _
    "<columnNotNull>N</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column>" & _
    "<Column InternalName=""2"" Priority=""3"" ColumnNum=""2"">" & _
    "<columnName>Category</columnName>" & _
    "<columnUIName>Category</columnUIName>" & _
    "<columnType>String</columnType>" & _
    "<columnDBType>varchar</columnDBType>" & _
    "<columnLengthSet>150</columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>Y</columnIndex>" & _
    "<columnUnique>N</columnUnique>" & _
    "<columnFunction></columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>N</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>N</columnComputed>" & _
    "<columnIdentity>N</columnIdentity>" & _
    "<columnReadOnly>N</columnReadOnly>" & _
    "<columnRequired>N</columnRequired>" & _
    "<columnNotNull>N</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column>" & _
    "<Column InternalName=""3"" Priority=""4"" ColumnNum=""3"">" & _
    "<columnName>Owner</columnName>" & _
    "<columnUIName>Owner</columnUIName>" & _
    "<columnType>String</columnType>" & _
    "<columnDBType>varchar</columnDBType>" & _
    "<columnLengthSet>50</columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>N</columnIndex>" & _
    "<columnUnique>N</columnUnique>" & _
    "<columnFunction></columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>N</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>N</columnComputed>" & _
    "<columnIdentity>N</columnIdentity>" & _
    "<columnReadOnly>N</columnReadOnly>" & _
    "<columnRequired>N</columnRequired>" & _
    "<columnNotNull>N</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column>" & _
    "<Column InternalName=""4"" Priority=""5"" ColumnNum=""4"">" & _
    "<columnName>Created</columnName>" & _
    "<columnUIName>Created</columnUIName>" & _
    "<columnType>Date</columnType>" & _
    "<columnDBType>datetime</columnDBType>" & _
    "<columnLengthSet></columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>N</columnIndex>" & _
    "<columnUnique>N</columnUnique>" & _
    "<columnFunction>notrim</columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>N</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>N</columnComputed>" & _
    "<columnIdentity>N</columnIdentity>" & _
    "<columnReadOnly>N</columnReadOnly>" & _
    "<columnRequired>N</columnRequired>" & _
    "<columnNotNull>N</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column>" & _
    "<Column InternalName=""5"" Priority=""6"" ColumnNum=""5"">" & _
    "<columnName>Note</columnName>" & _
    "<columnUIName>Note</columnUIName>" & _
    "<columnType>Very Large String</columnType>" & _
    "<columnDBType>text</columnDBType>" & _
    "<columnLengthSet>2147483647</columnLengthSet>" & _
    "<columnDefault></columnDefault>" & _
    "<columnDBDefault></columnDBDefault>" & _
    "<columnIndex>N</columnIndex>" & _
    "<columnUnique>N</columnUnique>" & _
    "<columnFunction></columnFunction>" & _
    "<columnDBFormat></columnDBFormat>" & _
    "<columnPK>N</columnPK>" & _
    "<columnPermanent>N</columnPermanent>" & _
    "<columnComputed>N</columnComputed>" & _
    "<columnIdentity>N</columnIdentity>" & _
    "<columnReadOnly>N</columnReadOnly>" & _
    "<columnRequired>N</columnRequired>" & _
    "<columnNotNull>N</columnNotNull>" & _
    "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
    "<columnTableAliasName></columnTableAliasName>" & _
    "</Column></ColumnDefinition>" & _
    "<TableName>CustomerTree</TableName>" & _
    "<Version></Version>" & _
    "<Owner></Owner>" & _
    "<TableCodeName>CustomerTree</TableCodeName>" & _
    "<TableAliasName>CustomerTree_</TableAliasName>" & _
    "<ConnectionName>DatabaseDocument1</ConnectionName>" & _
    "<canCreateRecords Source=""Database"">Y</canCreateRecords>" & _
    "<canEditRecords Source=""Database"">Y</canEditRecords>" & _
    "<canDeleteRecords Source=""Database"">Y</canDeleteRecords>" & _
    "<canViewRecords Source=""Database"">Y</canViewRecords>" & _
    "<ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>" & _
    "<AppShortName>CyveNia</AppShortName>" & _
    "</XMLDefinition>"

End Class

End Namespace
