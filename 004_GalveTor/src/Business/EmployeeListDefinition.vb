#Region "Imports statements"

    Option Strict On
    Imports Microsoft.VisualBasic
    Imports BaseClasses.Utils.MiscUtils
    Imports System
    Imports System.Data
    Imports System.Data.SqlTypes
    Imports System.Text
    Imports System.Text.RegularExpressions
    Imports BaseClasses.Data
    Imports BaseClasses.Data.SqlProvider
    
    Imports GalveTor.Business
    
#End Region

Namespace Business
    
''' <summary>
''' Describes the EmployeeList view to the data layer as one XML string. The class keeps no instance
''' data: everything it offers is the shared definition below, and nothing in it reads the database
''' itself.
''' </summary>
Public Class EmployeeListDefinition
       
    ''' <summary>
    ''' Every call returns the same shared string, so all callers see one definition. Strings are
    ''' immutable, so a caller cannot change the definition through the returned value. Changing a
    ''' column means editing _DefinitionString.
    ''' </summary>
    Public Shared Function GetXMLString() As String
        ' Shared field initialisers run before any shared member of the class is first used, so
        ' this never returns the field before it has been assigned.
        Return _DefinitionString
    End Function
    
    ''' <summary>
    ''' Holds the whole definition as one concatenated literal of 28 Column elements, whose
    ''' InternalName and ColumnNum both run 0 to 27, with Priority one higher in each case
    ''' (EmployeeNo is 0 and 1). EmployeeNo is the only column marked required and not-null, and no
    ''' column is marked as a primary key. The three date columns carry notrim, and Picture and
    ''' Notes use 2147483647 (Int32.MaxValue) as their length. The table-level flags allow viewing
    ''' only, with create, edit and delete set to N. Adding a column means keeping these numbers in
    ''' sequence and the XML well formed.
    ''' </summary>
    Private Shared _DefinitionString As String = _
          "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""VIEW"">" + _
      "<ColumnDefinition>" + _
        "<Column InternalName=""0"" Priority=""1"" ColumnNum=""0"">" + _
          "<columnName>EmployeeNo</columnName>" + _
          "<columnUIName>Employee Number</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>20</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>Y</columnRequired>" + _
          "<columnNotNull>Y</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""1"" Priority=""2"" ColumnNum=""1"">" + _
          "<columnName>FullName</columnName>" + _
          "<columnUIName>Full Name</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>80</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""2"" Priority=""3"" ColumnNum=""2"">" + _
          "<columnName>HireStartDate</columnName>" + _
          "<columnUIName>Hire Start Date</columnUIName>" + _
          "<columnType>Date</columnType>" + _
          "<columnDBType>datetime</columnDBType>" + _
          "<columnLengthSet></columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction>notrim</columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""3"" Priority=""4"" ColumnNum=""3"">" + _
          "<columnName>HireEndDate</columnName>" + _
          "<columnUIName>Hire End Date</columnUIName>" + _
          "<columnType>Date</columnType>" + _
          "<columnDBType>datetime</columnDBType>" + _
          "<columnLengthSet></columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction>notrim</columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""4"" Priority=""5"" ColumnNum=""4"">" + _
          "<columnName>Picture</columnName>" + _
          "<columnUIName>Picture</columnUIName>" + _
          "<columnType>Image</columnType>" + _
          "<columnDBType>image</columnDBType>" + _
          "<columnLengthSet>2147483647</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""5"" Priority=""6"" ColumnNum=""5"">" + _
          "<columnName>SocialSecurityNo</columnName>" + _
          "<columnUIName>Social Security Number</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>20</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""6"" Priority=""7"" ColumnNum=""6"">" + _
          "<columnName>DriverLicenseNo</columnName>" + _
          "<columnUIName>Driver License Number</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>20</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""7"" Priority=""8"" ColumnNum=""7"">" + _
          "<columnName>HealthCareNo</columnName>" + _
          "<columnUIName>Health Care Number</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>20</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""8"" Priority=""9"" ColumnNum=""8"">" + _
          "<columnName>PositionName</columnName>" + _
          "<columnUIName>Position Name</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>100</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""9"" Priority=""10"" ColumnNum=""9"">" + _
          "<columnName>DepartmentName</columnName>" + _
          "<columnUIName>Department Name</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>100</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""10"" Priority=""11"" ColumnNum=""10"">" + _
          "<columnName>WageType</columnName>" + _
          "<columnUIName>Wage Type</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""11"" Priority=""12"" ColumnNum=""11"">" + _
          "<columnName>Notes</columnName>" + _
          "<columnUIName>Notes</columnUIName>" + _
          "<columnType>Very Large String</columnType>" + _
          "<columnDBType>text</columnDBType>" + _
          "<columnLengthSet>2147483647</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""12"" Priority=""13"" ColumnNum=""12"">" + _
          "<columnName>MaritalStatus</columnName>" + _
          "<columnUIName>Marital Status</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>15</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""13"" Priority=""14"" ColumnNum=""13"">" + _
          "<columnName>Gender</columnName>" + _
          "<columnUIName>Gender</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""14"" Priority=""15"" ColumnNum=""14"">" + _
          "<columnName>BloodType</columnName>" + _
          "<columnUIName>Blood Type</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""15"" Priority=""16"" ColumnNum=""15"">" + _
          "<columnName>BirthDate</columnName>" + _
          "<columnUIName>Birth Date</columnUIName>" + _
          "<columnType>Date</columnType>" + _
          "<columnDBType>datetime</columnDBType>" + _
          "<columnLengthSet></columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction>notrim</columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""16"" Priority=""17"" ColumnNum=""16"">" + _
          "<columnName>Street</columnName>" + _
          "<columnUIName>Street</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>50</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""17"" Priority=""18"" ColumnNum=""17"">" + _
          "<columnName>Apartment</columnName>" + _
          "<columnUIName>Apartment</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>30</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""18"" Priority=""19"" ColumnNum=""18"">" + _
          "<columnName>City</columnName>" + _
          "<columnUIName>City</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>20</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""19"" Priority=""20"" ColumnNum=""19"">" + _
          "<columnName>State</columnName>" + _
          "<columnUIName>State</columnUIName>" + _
          "<columnType>USA State</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""20"" Priority=""21"" ColumnNum=""20"">" + _
          "<columnName>Zip</columnName>" + _
          "<columnUIName>ZIP</columnUIName>" + _
          "<columnType>USA Zip Code</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""21"" Priority=""22"" ColumnNum=""21"">" + _
          "<columnName>OfficePhone</columnName>" + _
          "<columnUIName>Office Phone</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>15</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""22"" Priority=""23"" ColumnNum=""22"">" + _
          "<columnName>PhoneExt</columnName>" + _
          "<columnUIName>Phone Extension</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>5</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""23"" Priority=""24"" ColumnNum=""23"">" + _
          "<columnName>HomePhone</columnName>" + _
          "<columnUIName>Home Phone</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>15</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""24"" Priority=""25"" ColumnNum=""24"">" + _
          "<columnName>CellPhone</columnName>" + _
          "<columnUIName>Cell Phone</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>15</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""25"" Priority=""26"" ColumnNum=""25"">" + _
          "<columnName>EMail</columnName>" + _
          "<columnUIName>E Mail</columnUIName>" + _
          "<columnType>Email</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>30</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""26"" Priority=""27"" ColumnNum=""26"">" + _
          "<columnName>EmergencyContactName</columnName>" + _
          "<columnUIName>Emergency Contact Name</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>80</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
        "<Column InternalName=""27"" Priority=""28"" ColumnNum=""27"">" + _
          "<columnName>EmergencyPhone1</columnName>" + _
          "<columnUIName>Emergency Phone 1</columnUIName>" + _
          "<columnType>String</columnType>" + _
          "<columnDBType>varchar</columnDBType>" + _
          "<columnLengthSet>10</columnLengthSet>" + _
          "<columnDefault></columnDefault>" + _
          "<columnDBDefault></columnDBDefault>" + _
          "<columnIndex>N</columnIndex>" + _
          "<columnUnique>N</columnUnique>" + _
          "<columnFunction></columnFunction>" + _
          "<columnDBFormat></columnDBFormat>" + _
          "<columnPK>N</columnPK>" + _
          "<columnPermanent>N</columnPermanent>" + _
          "<columnComputed>N</columnComputed>" + _
          "<columnIdentity>N</columnIdentity>" + _
          "<columnReadOnly>N</columnReadOnly>" + _
          "<columnRequired>N</columnRequired>" + _
          "<columnNotNull>N</columnNotNull>" + _
          "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth>" + _
          "<columnTableAliasName></columnTableAliasName>" + _
        "</Column>" + _
      "</ColumnDefinition>" + _
      "<TableName>EmployeeList</TableName>" + _
      "<Version></Version>" + _
      "<Owner></Owner>" + _
      "<TableCodeName>EmployeeList</TableCodeName>" + _
      "<TableAliasName>EmployeeList_</TableAliasName>" + _
      "<ConnectionName>DatabaseDocument1</ConnectionName>" + _
      "<canCreateRecords Source=""Database"">N</canCreateRecords>" + _
      "<canEditRecords Source=""Database"">N</canEditRecords>" + _
      "<canDeleteRecords Source=""Database"">N</canDeleteRecords>" + _
      "<canViewRecords Source=""Database"">Y</canViewRecords>" + _
      "<AppShortName>GalveTor</AppShortName>" + _
    "</XMLDefinition>"

    ''' <summary>
    ''' Does nothing. All useful members are Shared, so GetXMLString never needs an instance.
    ''' </summary>
    Public Sub New()
    End Sub
    
End Class

End Namespace
