Imports System.Collections
Imports System
Imports BaseClasses.Business
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Namespace Business

''' <summary>
''' Contains static definition information for the CustomerTable.
''' </summary>
''' <remarks>
''' This file should not be modified.
''' </remarks>
Public Class CustomerDefinition

	''' <summary>
	''' Returns the complete XML definition as one string. Every call returns the same shared value.
	''' .NET strings are immutable, so a caller that edits its copy cannot change what later callers
	''' receive. The root element is XMLDefinition. Column entries sit under ColumnDefinition, and
	''' table-level settings (TableName, TableAliasName "Customer_", ConnectionName, the four
	''' permission flags, ConcurrencyMethod) follow after it.
	''' </summary>
	Public Shared Function GetXMLString() As String
		' The initializer of this Shared field runs before any shared member of the class is first
		' used, so this return always yields the fully built text and never Nothing. In the
		' returned text, int columns give columnLengthSet as 10.0 and float columns give 15. Date
		' and Boolean columns leave it empty. Only CreditLimit, CurrentBalance and TotalDeposits
		' set a columnDBDefault, each of 0.
		Return _DefinitionString
	End Function
	''' <summary>
	''' The text is built by concatenating literals, and each doubled quote inside a literal is one
	''' quote mark in the XML, so InternalName=""0"" reads as InternalName="0". Twenty-four Column
	''' entries follow, with InternalName and ColumnNum both running 0 to 23 and Priority one higher
	''' (column 0 has Priority 1, column 23 has Priority 24). CustomerCode is the only entry marked
	''' as primary key, unique and not null. CategoryID is the only entry with a foreignKey, which
	''' points to the ID column of CustomerTreeTable. Any edit must keep the text well-formed XML
	''' with every tag closed.
	''' </summary>
	Private Shared _DefinitionString As String _
		= "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC"">" _
		& "<ColumnDefinition>" _
			& "<Column InternalName=""0"" Priority=""1"" ColumnNum=""0"">" _
				& "<columnName>CustomerCode</columnName>" _
				& "<columnUIName>Customer Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>20</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>Y</columnIndex>" _
				& "<columnUnique>Y</columnUnique>" _
				& "<columnFunction>notrim</columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>Y</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>Y</columnRequired>" _
				& "<columnNotNull>Y</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""1"" Priority=""2"" ColumnNum=""1"">" _
				& "<columnName>CustomerTitle</columnName>" _
				& "<columnUIName>Customer Title</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>150</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>Y</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""2"" Priority=""3"" ColumnNum=""2"">" _
				& "<columnName>CategoryID</columnName>" _
				& "<columnUIName>Category</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>int</columnDBType>" _
				& "<columnLengthSet>10.0</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>Y</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction>notrim</columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
				& "<foreignKey>" _
					& "<columnFKName>FK_Customer_CustomerTree</columnFKName>" _
					& "<columnFKTable>CyveNia.Business.CustomerTreeTable, App_Code</columnFKTable>" _
					& "<columnFKOwner>dbo</columnFKOwner>" _
					& "<columnFKColumn>ID</columnFKColumn>" _
					& "<columnFKColumnDisplay>Category</columnFKColumnDisplay>" _
					& "<foreignKeyType>Explicit</foreignKeyType>" _
				& "</foreignKey>" _
			& "</Column>" _
			& "<Column InternalName=""3"" Priority=""4"" ColumnNum=""3"">" _
				& "<columnName>SalesRepresantative</columnName>" _
				& "<columnUIName>Sales Represantative</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>50</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""4"" Priority=""5"" ColumnNum=""4"">" _
				& "<columnName>SupportRepresantative</columnName>" _
				& "<columnUIName>Support Represantative</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>50</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""5"" Priority=""6"" ColumnNum=""5"">" _
				& "<columnName>CustomerType</columnName>" _
				& "<columnUIName>Customer Type</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>30</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""6"" Priority=""7"" ColumnNum=""6"">" _
				& "<columnName>WebPassword</columnName>" _
				& "<columnUIName>Web Password</columnUIName>" _
				& "<columnType>Password</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>10</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""7"" Priority=""8"" ColumnNum=""7"">" _
				& "<columnName>Explanations</columnName>" _
				& "<columnUIName>Explanations</columnUIName>" _
				& "<columnType>Very Large String</columnType>" _
				& "<columnDBType>text</columnDBType>" _
				& "<columnLengthSet>2147483647</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""8"" Priority=""9"" ColumnNum=""8"">" _
				& "<columnName>CustomerSince</columnName>" _
				& "<columnUIName>Customer Since</columnUIName>" _
				& "<columnType>Date</columnType>" _
				& "<columnDBType>datetime</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction>notrim</columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""9"" Priority=""10"" ColumnNum=""9"">" _
				& "<columnName>Currency</columnName>" _
				& "<columnUIName>Currency</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>5</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""10"" Priority=""11"" ColumnNum=""10"">" _
				& "<columnName>Picture</columnName>" _
				& "<columnUIName>Picture</columnUIName>" _
				& "<columnType>Image</columnType>" _
				& "<columnDBType>image</columnDBType>" _
				& "<columnLengthSet>2147483647</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""11"" Priority=""12"" ColumnNum=""11"">" _
				& "<columnName>ABN</columnName>" _
				& "<columnUIName>Abn</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""12"" Priority=""13"" ColumnNum=""12"">" _
				& "<columnName>ABNBranch</columnName>" _
				& "<columnUIName>ABN Branch</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>30</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""13"" Priority=""14"" ColumnNum=""13"">" _
				& "<columnName>GLIncomeAccountID</columnName>" _
				& "<columnUIName>GL Income Account</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>int</columnDBType>" _
				& "<columnLengthSet>10.0</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""14"" Priority=""15"" ColumnNum=""14"">" _
				& "<columnName>TermsID</columnName>" _
				& "<columnUIName>Terms</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>int</columnDBType>" _
				& "<columnLengthSet>10.0</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""15"" Priority=""16"" ColumnNum=""15"">" _
				& "<columnName>BankAccountID</columnName>" _
				& "<columnUIName>Bank Account</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>int</columnDBType>" _
				& "<columnLengthSet>10.0</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""16"" Priority=""17"" ColumnNum=""16"">" _
				& "<columnName>TaxCode</columnName>" _
				& "<columnUIName>Tax Code</columnUIName>" _
				& "<columnType>String</columnType>" _
				& "<columnDBType>varchar</columnDBType>" _
				& "<columnLengthSet>10</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""17"" Priority=""18"" ColumnNum=""17"">" _
				& "<columnName>UseCustomerTaxCode</columnName>" _
				& "<columnUIName>Use Customer Tax Code</columnUIName>" _
				& "<columnType>Boolean</columnType>" _
				& "<columnDBType>bit</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""18"" Priority=""19"" ColumnNum=""18"">" _
				& "<columnName>CreditLimit</columnName>" _
				& "<columnUIName>Credit Limit</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>float</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault>0</columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""19"" Priority=""20"" ColumnNum=""19"">" _
				& "<columnName>CurrentBalance</columnName>" _
				& "<columnUIName>Current Balance</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>float</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault>0</columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""20"" Priority=""21"" ColumnNum=""20"">" _
				& "<columnName>TotalDeposits</columnName>" _
				& "<columnUIName>Total Deposits</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>float</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault>0</columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""21"" Priority=""22"" ColumnNum=""21"">" _
				& "<columnName>LastSaleDate</columnName>" _
				& "<columnUIName>Last Sale Date</columnUIName>" _
				& "<columnType>Date</columnType>" _
				& "<columnDBType>datetime</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction>notrim</columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""22"" Priority=""23"" ColumnNum=""22"">" _
				& "<columnName>LastPaymentDate</columnName>" _
				& "<columnUIName>Last Payment Date</columnUIName>" _
				& "<columnType>Date</columnType>" _
				& "<columnDBType>datetime</columnDBType>" _
				& "<columnLengthSet></columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction>notrim</columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
			& "<Column InternalName=""23"" Priority=""24"" ColumnNum=""23"">" _
				& "<columnName>HighestInvoiceAmount</columnName>" _
				& "<columnUIName>Highest Invoice Amount</columnUIName>" _
				& "<columnType>Number</columnType>" _
				& "<columnDBType>float</columnDBType>" _
				& "<columnLengthSet>15</columnLengthSet>" _
				& "<columnDefault></columnDefault>" _
				& "<columnDBDefault></columnDBDefault>" _
				& "<columnIndex>N</columnIndex>" _
				& "<columnUnique>N</columnUnique>" _
				& "<columnFunction></columnFunction>" _
				& "<columnDBFormat></columnDBFormat>" _
				& "<columnPK>N</columnPK>" _
				& "<columnPermanent>N</columnPermanent>" _
				& "<columnComputed>N</columnComputed>" _
				& "<columnIdentity>N</columnIdentity>" _
				& "<columnReadOnly>N</columnReadOnly>" _
				& "<columnRequired>N</columnRequired>" _
				& "<columnNotNull>N</columnNotNull>" _
				& "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" _
				& "<columnTableAliasName></columnTableAliasName>" _
			& "</Column>" _
		& "</ColumnDefinition>" _
		& "<TableName>Customer</TableName>" _
		& "<Version></Version>" _
		& "<Owner></Owner>" _
		& "<TableCodeName>Customer</TableCodeName>" _
		& "<TableAliasName>Customer_</TableAliasName>" _
		& "<ConnectionName>DatabaseDocument1</ConnectionName>" _
		& "<canCreateRecords Source=""Database"">Y</canCreateRecords>" _
		& "<canEditRecords Source=""Database"">Y</canEditRecords>" _
		& "<canDeleteRecords Source=""Database"">Y</canDeleteRecords>" _
		& "<canViewRecords Source=""Database"">Y</canViewRecords>" _
		& "<ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>" _
		& "<AppShortName>CyveNia</AppShortName>" _
		& "</XMLDefinition>"
	
End Class

End Namespace
