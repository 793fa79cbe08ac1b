Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlTypes
Imports System.Collections
Imports BaseClasses
Imports BaseClasses.Data


Namespace Business

''' <summary>
''' This class is used to create the structures that hold the data definition data
''' for the Product table.
''' </summary>
Public Class ProductDefinition

#Region "XMLDefinitionString property"

    ''' <summary>
    ''' Returns the same shared string on every call. .NET strings are immutable, so no caller can
    ''' change the definition that other callers see. The value is set by the shared field
    ''' initializer, which runs before the field is first read.
    ''' </summary>
    Public Shared Function GetXMLString() As String
        ' The field is returned directly, with no parsing, validation or replacement of the
        ' %ISD_DEFAULT% tokens. Whatever text the initializer below builds, including any
        ' malformed XML left by an edit, is exactly what every caller receives.
        Return _DefinitionString
    End Function

    ''' <summary>
    ''' Holds one XML document built by joining string literals with &amp; across continued lines,
    ''' with each embedded quote written doubled. It describes ten columns of the Product table plus
    ''' table settings. ProductCode is the only primary key, and the only column marked unique,
    ''' required and not null. CategoryID is an int whose foreignKey points at the ID column of the
    ''' ProductTree table. Explanations is text sized 2147483647, the Int32 maximum. In each column,
    ''' InternalName and ColumnNum give the zero-based position and Priority is one more, so
    ''' CategoryID reads 2, 3, 2.
    ''' </summary>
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
        "<columnFKTable>CyveNia.Business.ProductTreeTable, App_Code</columnFKTable>" & _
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
      "<columnName>Active</columnName>" & _
      "<columnUIName>Active</columnUIName>" & _
      "<columnType>Boolean</columnType>" & _
      "<columnDBType>bit</columnDBType>" & _
      "<columnLengthSet></columnLengthSet>" & _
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
  "</ColumnDefinition>" & _
  "<TableName>Product</TableName>" & _
  "<Version></Version>" & _
  "<Owner></Owner>" & _
  "<TableCodeName>Product</TableCodeName>" & _
  "<TableAliasName>Product_</TableAliasName>" & _
  "<ConnectionName>DatabaseDocument1</ConnectionName>" & _
  "<canCreateRecords Source=""Database"">Y</canCreateRecords>" & _
  "<canEditRecords Source=""Database"">Y</canEditRecords>" & _
  "<canDeleteRecords Source=""Database"">Y</canDeleteRecords>" & _
  "<canViewRecords Source=""Database"">Y</canViewRecords>" & _
  "<ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>" & _
  "<AppShortName>CyveNia</AppShortName>" & _
"</XMLDefinition>"

#End Region

End Class

End Namespace
