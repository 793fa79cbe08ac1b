Imports GalveTor.Business


Namespace Business

  ''' <summary>
  ''' Holds a fixed XML description of the Product table and hands it out through one shared
  ''' function, so callers need no instance and share no state but the shared string. The
  ''' description has twelve Column elements, numbered 0 to 11 in InternalName, Priority and
  ''' ColumnNum alike. Each pairs a code name with a UI label, types, a length and Y/N flags.
  ''' ProductCode is the only primary key and the only column marked unique, required and not null.
  ''' CategoryID carries the only foreign key, to the ID column of ProductTreeTable, displayed by
  ''' Category, and Active alone has a database default of 1.
  ''' </summary>
  Public Class ProductDefinition

    ''' <summary>
    ''' Returns the definition exactly as written, on every call. Nothing here parses or checks the
    ''' XML, so a broken tag or a misspelled element only shows up where the string is read. The
    ''' table-level settings sit after the column list. They give the table name Product, the alias
    ''' Product_, an empty owner and the connection name DatabaseDocument1. They also set
    ''' BinaryChecksum as the concurrency method. Create, edit, delete and view rights are all Y,
    ''' each with Database as its source. A column renamed or retyped in the database needs the same
    ''' change in its Column element here, because that element is the only place this class records
    ''' it.
    ''' </summary>
    Public Shared Function GetXMLString() As String
      ' The shared field is declared below this method. It is set by its initializer before any
      ' shared member runs, so this never returns Nothing. Strings cannot be changed in place, so
      ' a caller cannot alter the text held in the field.
      Return _DefinitionString
    End Function

    ' This string defines the layout of the Product table.
	' The definition is set up so that it is independent of 
	' the Table and Provider names, so that you can move the 
	' table to another provider or rename it without having to 
	' change this definition.
    Private Shared _DefinitionString As String = _
      "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC"">" & _
      "<ColumnDefinition>" & _
      "<Column InternalName=""0"" Priority=""1"" ColumnNum=""0"">" & _
      "<columnName>ProductCode</columnName>" & _
      "<columnUIName>Product Code</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>30</columnLengthSet>" & _
      "<columnDefault></columnDefault>" & _
      "<columnDBDefault></columnDBDefault>" & _
      "<columnIndex>Y</columnIndex>" & _
      "<columnUnique>Y</columnUnique>" & _
      "<columnFunction>notrim</columnFunction>" & _
      "<columnDBFormat></columnDBFormat>" & _
      "<columnPK>Y</columnPK>" & _
      "<columnPermanent>N</columnPermanent>" & _
      "<columnComputed>N</columnComputed>" & _
      "<columnIdentity>N</columnIdentity>" & _
      "<columnReadOnly>N</columnReadOnly>" & _
      "<columnRequired>Y</columnRequired>" & _
      "<columnNotNull>Y</columnNotNull>" & _
      "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" & _
      "<columnTableAliasName></columnTableAliasName>" & _
      "</Column>" & _
      "<Column InternalName=""1"" Priority=""2"" ColumnNum=""1"">" & _
      "<columnName>ProductName</columnName>" & _
      "<columnUIName>Product Name</columnUIName>" & _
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
      "<Column InternalName=""2"" Priority=""3"" ColumnNum=""2"">" & _
      "<columnName>CategoryID</columnName>" & _
      "<columnUIName>Category</columnUIName>" & _
      "<columnType>Number</columnType>" & _
      "<columnDBType>int</columnDBType>" & _
      "<columnLengthSet>10.0</columnLengthSet>" & _
      "<columnDefault></columnDefault>" & _
      "<columnDBDefault></columnDBDefault>" & _
      "<columnIndex>Y</columnIndex>" & _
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
      "<foreignKey>" & _
      "<columnFKName>FK_Product_ProductTree</columnFKName>" & _
      "<columnFKTable>GalveTor.Business.ProductTreeTable, App_Code</columnFKTable>" & _
      "<columnFKOwner>dbo</columnFKOwner>" & _
      "<columnFKColumn>ID</columnFKColumn>" & _
      "<columnFKColumnDisplay>Category</columnFKColumnDisplay>" & _
      "<foreignKeyType>Explicit</foreignKeyType>" & _
      "</foreignKey>" & _
      "</Column>" & _
      "<Column InternalName=""3"" Priority=""4"" ColumnNum=""3"">" & _
      "<columnName>StockCode</columnName>" & _
      "<columnUIName>Stock Code</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>30</columnLengthSet>" & _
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
      "<Column InternalName=""4"" Priority=""5"" ColumnNum=""4"">" & _
      "<columnName>UnitCode</columnName>" & _
      "<columnUIName>Unit Code</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>10</columnLengthSet>" & _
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
      "<Column InternalName=""5"" Priority=""6"" ColumnNum=""5"">" & _
      "<columnName>CustomersPartCode</columnName>" & _
      "<columnUIName>Customers Part Code</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>30</columnLengthSet>" & _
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
      "<Column InternalName=""6"" Priority=""7"" ColumnNum=""6"">" & _
      "<columnName>ProductType</columnName>" & _
      "<columnUIName>Product Type</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>30</columnLengthSet>" & _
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
      "<Column InternalName=""7"" Priority=""8"" ColumnNum=""7"">" & _
      "<columnName>DepartmentNo</columnName>" & _
      "<columnUIName>Department Number</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>10</columnLengthSet>" & _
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
      "<Column InternalName=""8"" Priority=""9"" ColumnNum=""8"">" & _
      "<columnName>ShortDescription</columnName>" & _
      "<columnUIName>Short Description</columnUIName>" & _
      "<columnType>String</columnType>" & _
      "<columnDBType>varchar</columnDBType>" & _
      "<columnLengthSet>250</columnLengthSet>" & _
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
      "<Column InternalName=""9"" Priority=""10"" ColumnNum=""9"">" & _
      "<columnName>Explanations</columnName>" & _
      "<columnUIName>Explanations</columnUIName>" & _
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
      "</Column>" & _
      "<Column InternalName=""10"" Priority=""11"" ColumnNum=""10"">" & _
      "<columnName>SmallImage</columnName>" & _
      "<columnUIName>Small Image</columnUIName>" & _
      "<columnType>Image</columnType>" & _
      "<columnDBType>image</columnDBType>" & _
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
      "</Column>" & _
      "<Column InternalName=""11"" Priority=""12"" ColumnNum=""11"">" & _
      "<columnName>Active</columnName>" & _
      "<columnUIName>Active</columnUIName>" & _
      "<columnType>Boolean</columnType>" & _
      "<columnDBType>bit</columnDBType>" & _
      "<columnLengthSet></columnLengthSet>" & _
      "<columnDefault></columnDefault>" & _
      "<columnDBDefault>1</columnDBDefault>" & _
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
      "</ColumnDefinition>" & _
      "<TableName>Product</TableName>" & _
      "<Version>2</Version>" & _
      "<Owner></Owner>" & _
      "<TableCodeName>Product</TableCodeName>" & _
      "<TableAliasName>Product_</TableAliasName>" & _
      "<ConnectionName>DatabaseDocument1</ConnectionName>" & _
      "<canCreateRecords Source=""Database"">Y</canCreateRecords>" & _
      "<canEditRecords Source=""Database"">Y</canEditRecords>" & _
      "<canDeleteRecords Source=""Database"">Y</canDeleteRecords>" & _
      "<canViewRecords Source=""Database"">Y</canViewRecords>" & _
      "<ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>" & _
      "<AppShortName>GalveTor</AppShortName>" & _
      "</XMLDefinition>"
  End Class

End Namespace
