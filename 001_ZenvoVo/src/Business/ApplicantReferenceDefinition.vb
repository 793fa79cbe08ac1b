' Holds the ApplicantReference table's schema as one XML document and hands it out through
' GetXMLString. The document lists six columns in order (ID, Name, Title, Company, Address and
' Phone). After them come table-level settings: the table and alias names, the connection name,
' create, edit, delete and view permissions all set to Y, and BinaryChecksum as the concurrency
' method. The class keeps no instance state. Its only data is the shared string, which is built
' when the type is first used, so callers receive the complete document.
Option Strict On
Imports System
Imports System.Collections

Namespace Business

    '/ <summary>
    '/ This class's only purpose is to provide a table definition
    '/ for the <see cref="ApplicantReferenceTable"/> table and <see cref="ApplicantReferenceRecord"/> record class and associated classes.
    '/ It is automatically generated from a database and should not be modified directly.
    '/ It is read by the Initialize method of its associated table class.
    '/ </summary>
    '/ <remarks>If there are multiple database files, then you may need to change the connection
    '/ name in the initialize method for the intiialization to work.</remarks>
    '/ <seealso cref="ApplicantReferenceTable"/>
    Public Class ApplicantReferenceDefinition

        ''' <summary>
        ''' Returns the shared definition string itself rather than a parsed or rebuilt copy, so
        ''' every caller gets the same instance. Because .NET strings are immutable, no caller can
        ''' change what later callers read. Any parsing of the XML is left to the caller.
        ''' </summary>
        Public Shared Function GetXMLString() As String
            ' VB runs the shared field initializer before this member's first use, so even the
            ' first call returns the full string and never Nothing.
            Return _DefinitionString
        End Function

        ''' <summary>
        ''' The literal is split into fragments joined with &amp; and line continuations, often
        ''' mid-word, so any edit must leave the reassembled text as well-formed XML. Doubled quotes
        ''' are VB escapes, so Priority=""1"" becomes Priority="1". ID (int) and Name (varchar 80)
        ''' are both flagged as primary key, required and not-null, so a row is identified by the
        ''' pair. ID also carries the foreign key FK_ApplicantReference_Applicant to
        ''' ApplicantTable's ID, displayed by FullName. Title (80), Company (100), Address (100) and
        ''' Phone (12) are optional varchar columns with those declared lengths.
        ''' </summary>
        Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnD" & _
"efinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName" & _
">ID</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><" & _
"columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDef" & _
"ault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIn" & _
"dex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><column" & _
"DBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermane" & _
"nt><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnRe" & _
"adOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</col" & _
"umnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAlia" & _
"sName></columnTableAliasName><foreignKey><columnFKName>FK_ApplicantReference_App" & _
"licant</columnFKName><columnFKTable>ZenvoVo.Business.ApplicantTable, App" & _
"_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>ID</colum" & _
"nFKColumn><columnFKColumnDisplay>FullName</columnFKColumnDisplay><foreignKeyType" & _
">Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priori" & _
"ty=""2"" ColumnNum=""1""><columnName>Name</columnName><columnUIName>Name</columnU" & _
"IName><columnType>String</columnType><columnDBType>varchar</columnDBType><column" & _
"LengthSet>80</columnLengthSet><columnDefault></columnDefault><columnDBDefault></" & _
"columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><colum" & _
"nFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</c" & _
"olumnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><c" & _
"olumnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequire" & _
"d>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFA" & _
"ULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><" & _
"Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>Title</columnN" & _
"ame><columnUIName>Title</columnUIName><columnType>String</columnType><columnDBTy" & _
"pe>varchar</columnDBType><columnLengthSet>80</columnLengthSet><columnDefault></c" & _
"olumnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><col" & _
"umnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></col" & _
"umnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnCom" & _
"puted>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</col" & _
"umnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><c" & _
"olumnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></colu" & _
"mnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""" & _
"><columnName>Company</columnName><columnUIName>Company</columnUIName><columnType" & _
">String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>100</co" & _
"lumnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault>" & _
"<columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></colu" & _
"mnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermane" & _
"nt>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</colum" & _
"nIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><c" & _
"olumnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWi" & _
"dth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""" & _
"4"" Priority=""5"" ColumnNum=""4""><columnName>Address</columnName><columnUIName>A" & _
"ddress</columnUIName><columnType>String</columnType><columnDBType>varchar</colum" & _
"nDBType><columnLengthSet>100</columnLengthSet><columnDefault></columnDefault><co" & _
"lumnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</col" & _
"umnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><col" & _
"umnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnC" & _
"omputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><col" & _
"umnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidt" & _
"h>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName" & _
"></Column><Column InternalName=""5"" Priority=""6"" ColumnNum=""5""><columnName>Phon" & _
"e</columnName><columnUIName>Phone</columnUIName><columnType>String</columnType><" & _
"columnDBType>varchar</columnDBType><columnLengthSet>12</columnLengthSet><columnD" & _
"efault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnI" & _
"ndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFor" & _
"mat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><" & _
"columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOn" & _
"ly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNo" & _
"tNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName" & _
"></columnTableAliasName></Column></ColumnDefinition><TableName>ApplicantReferenc" & _
"e</TableName><Version></Version><Owner></Owner><TableCodeName>ApplicantReference" & _
"</TableCodeName><TableAliasName>ApplicantReference_</TableAliasName><ConnectionN" & _
"ame>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</ca" & _
"nCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRec" & _
"ords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</" & _
"canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortNam" & _
"e>ZenvoVo</AppShortName></XMLDefinition>"

    End Class

End Namespace
