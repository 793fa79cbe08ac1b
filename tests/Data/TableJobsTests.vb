' The jobs of every part's table and view classes (list, count, fetch, insert, update, delete, export) on a
' database made from schema.sql, through the program's own shared helpers.
Imports System.Reflection
Imports BaseClasses.Data
Imports Xunit

Namespace DataTests

    ''' <summary>
    ''' Each InlineData case names one table or view class of the four parts. The test stores a row
    ''' through that class, finds it again by a unique text value, and exercises the class's shared
    ''' list, count, data-table and export jobs. It then updates a non-key text column when the
    ''' class has a primary key, and deletes the row.
    ''' </summary>
    Public Class TableJobsTests

        ''' <summary>
        ''' xUnit makes a new instance for each test case, so every case calls TestDatabase.Fresh
        ''' first. The counts below, taken with a where clause, then depend only on the row that
        ''' case stores.
        ''' </summary>
        Public Sub New()
            TestDatabase.Fresh()
        End Sub

        ''' <summary>
        ''' Finds a public shared method by name and exact argument types, including methods
        ''' declared on base classes (FlattenHierarchy), then invokes it with no target. For
        ''' example, Shared_(t, "GetRecordCount", where) looks for GetRecordCount(String).
        ''' </summary>
        Private Shared Function Shared_(ByVal t As Type, ByVal name As String, ByVal ParamArray args As Object()) As Object
            ' A Nothing argument has no runtime type to read, so it is matched as a
            ' SqlBuilderSortOrder parameter.
            Dim types As Type() = args.Select(Function(a) If(a Is Nothing, GetType(SqlBuilderSortOrder), a.GetType())).ToArray()
            Dim m As MethodInfo = t.GetMethod(name, BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy, Nothing, types, Nothing)
            ' Asserting here turns a missing overload into a failure that names the class and
            ' method, instead of a null reference on Invoke.
            Assert.True(m IsNot Nothing, t.Name & " has no shared " & name)
            Return m.Invoke(Nothing, args)
        End Function

        ''' <summary>
        ''' Builds "T" plus 32 hex digits (33 characters), then cuts it to 12 characters, or to
        ''' MaxLength when that is positive and smaller. With MaxLength 8 the result is "T" plus 7
        ''' hex digits; with MaxLength 0 it is 12 characters.
        ''' </summary>
        Private Shared Function Unique(ByVal col As BaseColumn) As String
            Dim s As String = "T" & Guid.NewGuid().ToString("N")
            Return s.Substring(0, Math.Min(s.Length, If(col.MaxLength > 0, Math.Min(col.MaxLength, 12), 12)))
        End Function

        ''' <summary>Fills every settable column with a value of its type; returns the first text column and its value.</summary>
        Private Shared Function Fill(ByVal rec As BaseRecord, ByVal table As BaseTable, ByRef marker As String) As BaseColumn
            ' Stays Nothing, and marker stays unset, when every column is a number, date, boolean
            ' or image column. The caller then has no column to search by, so it needs at least
            ' one other column.
            Dim first As BaseColumn = Nothing
            ' Walks every column in the table definition and gives each a value its type accepts,
            ' so inserts into columns that may not take NULL still succeed.
            For Each c As BaseColumn In table.TableDefinition.ColumnList
                If TypeOf c Is NumberColumn Then
                    ' Numbers, dates and booleans are given as text, and SetString converts them
                    ' to the column's type.
                    rec.SetString("7", c)
                ElseIf TypeOf c Is DateColumn Then
                    rec.SetString("2024-03-05", c)
                ElseIf TypeOf c Is BooleanColumn Then
                    rec.SetString("true", c)
                ElseIf TypeOf c Is ImageColumn Then
                    ' Image columns have no text form, so they get a three-byte value wrapped in a
                    ' ColumnValue.
                    rec.SetValue(New ColumnValue(New Byte() {1, 2, 3}), c)
                Else
                    ' Any other column gets a fresh Unique value. The first such column and its
                    ' value become the marker the test searches by.
                    Dim v As String = Unique(c)
                    If first Is Nothing Then first = c : marker = v
                    rec.SetString(v, c)
                End If
            Next
            Return first
        End Function

        ''' <summary>
        ''' Runs once per class name: tables and views from all four parts.
        ''' </summary>
        <Theory>
        <InlineData("ZenvoVo.Business.ApplicantTable")> <InlineData("ZenvoVo.Business.ApplicantEducationTable")> <InlineData("ZenvoVo.Business.ApplicantExperianceTable")>
        <InlineData("ZenvoVo.Business.ApplicantQualificationTable")> <InlineData("ZenvoVo.Business.ApplicantReferenceTable")> <InlineData("ZenvoVo.Business.RecruitingCurrentOpeningsTable")>
        <InlineData("ZenvoVo.Business.RecruitingCurrentOpeningsDetailTable")> <InlineData("ZenvoVo.Business.RecruitingJobTable")> <InlineData("ZenvoVo.Business.RecruitingJobQualificationTable")>
        <InlineData("ZenvoVo.Business.RecruitingQualificationTable")> <InlineData("ZenvoVo.Business.RecruitingRecruiterTable")> <InlineData("ZenvoVo.Business.RecruitingWebSecurityTable")>
        <InlineData("SeldeTia.Business.IssueTable")> <InlineData("SeldeTia.Business.IssueActionTable")> <InlineData("SeldeTia.Business.IssueTreeTable")>
        <InlineData("SeldeTia.Business.ProjectTable")> <InlineData("SeldeTia.Business.ProductTreeTable")> <InlineData("SeldeTia.Business.CustomerTreeTable")> <InlineData("SeldeTia.Business.ProductTable")> <InlineData("CyveNia.Business.EquipmentTable")>
        <InlineData("CyveNia.Business.MaintenanceMandatoryRequestTable")> <InlineData("CyveNia.Business.MaintenanceLocationTable")>
        <InlineData("CyveNia.Business.MaintenanceTypeTable")> <InlineData("CyveNia.Business.ProductTable")>
        <InlineData("CyveNia.Business.ProductTreeTable")> <InlineData("CyveNia.Business.CustomerTreeTable")> <InlineData("GalveTor.Business.CorrectiveActionTable")>
        <InlineData("GalveTor.Business.CorrectiveActionTreeTable")> <InlineData("GalveTor.Business.CustomerTable")> <InlineData("GalveTor.Business.CustomerAddressTable")>
        <InlineData("GalveTor.Business.CustomerContactTable")> <InlineData("GalveTor.Business.CustomerTaskTable")> <InlineData("GalveTor.Business.CustomerTreeTable")>
        <InlineData("GalveTor.Business.DistributionTable")> <InlineData("GalveTor.Business.DocumentTable")> <InlineData("GalveTor.Business.EmployeeTable")>
        <InlineData("GalveTor.Business.EmployeeEducationTable")> <InlineData("GalveTor.Business.EmployeeExperianceTable")> <InlineData("GalveTor.Business.EmployeePositionTable")>
        <InlineData("GalveTor.Business.EmployeePositionTreeTable")> <InlineData("GalveTor.Business.EquipmentTable")> <InlineData("GalveTor.Business.EquipmentCalibrationTable")>
        <InlineData("GalveTor.Business.EquipmentMaintenancePlanTable")> <InlineData("GalveTor.Business.EquipmentTypeTable")> <InlineData("GalveTor.Business.InventoryTable")>
        <InlineData("GalveTor.Business.ProductTable")> <InlineData("GalveTor.Business.ProductFlexibleTable")> <InlineData("GalveTor.Business.ProductPictureTable")>
        <InlineData("GalveTor.Business.ProductRevisionTable")> <InlineData("GalveTor.Business.ProductTreeTable")> <InlineData("GalveTor.Business.RevisionTable")>
        <InlineData("GalveTor.Business.SupplierTable")> <InlineData("GalveTor.Business.SupplierAddressTable")> <InlineData("GalveTor.Business.SupplierContactTable")>
        <InlineData("GalveTor.Business.SupplierTaskTable")> <InlineData("GalveTor.Business.SupplierTreeTable")> <InlineData("GalveTor.Business.CorrectiveActionsView")>
        <InlineData("GalveTor.Business.EmployeeListView")> <InlineData("GalveTor.Business.InventoryOnhandView")> <InlineData("GalveTor.Business.ProductionOrdersView")>
        <InlineData("GalveTor.Business.PurchaseOrdersView")> <InlineData("GalveTor.Business.QualityInspectionsView")> <InlineData("GalveTor.Business.QualityReturnsView")>
        <InlineData("GalveTor.Business.SalesOrdersView")> <InlineData("GalveTor.Business.TrainingEventsView")> <InlineData("GalveTor.Business.WarehouseReceiptsView")>
        Public Sub EachTableStoresListsCountsUpdatesExportsAndDeletesARow(ByVal className As String)
            ' One known type from each part serves only to reach that part's assembly. The class
            ' name is looked up in each assembly and the first hit is taken; First throws when no
            ' assembly has it.
            Dim parts As Type() = {GetType(ZenvoVo.Business.ApplicantTable), GetType(SeldeTia.Business.IssueTable), GetType(CyveNia.Business.MaintenanceTypeTable), GetType(GalveTor.Business.CustomerTable)}
            Dim t As Type = parts.Select(Function(p) p.Assembly.GetType(className)).First(Function(x) x IsNot Nothing)
            ' Every class is reached through its public shared Instance field, which may be
            ' declared on a base class.
            Dim table As BaseTable = CType(t.GetField("Instance", BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy).GetValue(Nothing), BaseTable)
            ' Classes with a primary key create their own records. For the others, such as views,
            ' the record type is taken from RecordClassName up to its first comma and created by
            ' reflection; True allows a non-public constructor.
            Dim keyed As PrimaryKeyTable = TryCast(table, PrimaryKeyTable)
            Dim rec As BaseRecord
            If keyed IsNot Nothing Then
                rec = keyed.CreateRecord()
            Else
                rec = CType(Activator.CreateInstance(t.Assembly.GetType(table.RecordClassName.Split(","c)(0), True), True), BaseRecord)
            End If
            Dim marker As String = Nothing
            Dim col As BaseColumn = Fill(rec, table, marker)
            ' Save inserts the filled record as a new row.
            rec.Save()

            ' Matches only the stored row, because the marker is a fresh value. The column name is
            ' bracketed as in the class's own SQL.
            Dim where As String = "[" & col.InternalName & "] = '" & marker & "'"
            ' GetRecordCount returns a Long, hence 1L.
            Assert.Equal(1L, CLng(Shared_(t, "GetRecordCount", where)))
            ' GetRecords returns an array of the class's own record type, so it is read through
            ' the untyped Array.
            Dim found As Array = CType(Shared_(t, "GetRecords", where), Array)
            Assert.Equal(1, found.Length)
            Dim back As BaseRecord = CType(found.GetValue(0), BaseRecord)
            Assert.Equal(marker, back.GetString(col))
            Assert.Equal(1, CType(Shared_(t, "GetDataTable", where), DataTable).Rows.Count)
            Assert.Contains(marker, CStr(Shared_(t, "Export", where)))

            ' Only primary-key classes can fetch by ID and are used for the update step.
            If keyed IsNot Nothing Then
                ' GetRecord(String, Boolean) is an instance method, so it is invoked on the table.
                ' It uses the ID text of the record read back from the database, which carries the
                ' key as stored.
                Dim byId As Object = t.GetMethod("GetRecord", New Type() {GetType(String), GetType(Boolean)}).Invoke(table, New Object() {CType(back, PrimaryKeyRecord).GetID().ToString(), True})
                Assert.Equal(marker, CType(byId, BaseRecord).GetString(col))
                Dim idText As String = CType(back, PrimaryKeyRecord).GetID().ToString()
                Dim other As BaseColumn = Nothing
                ' Picks the first string column, other than the marker column, whose current value
                ' is not part of the ID text, so changing it cannot change the row's key. A column
                ' holding empty text is skipped too, since every string contains the empty string.
                For Each c As BaseColumn In table.TableDefinition.ColumnList
                    If TypeOf c Is StringColumn AndAlso c IsNot col AndAlso Not idText.Contains(back.GetString(c)) Then other = c : Exit For
                Next
                ' With no such column the update step is skipped.
                If other IsNot Nothing Then
                    back.SetString("changed", other)
                    back.Save()
                    ' The marker column is unchanged, so the same where clause must return the
                    ' updated row.
                    Assert.Equal("changed", CType(CType(Shared_(t, "GetRecords", where), Array).GetValue(0), BaseRecord).GetString(other))
                End If
            End If

            ' Deleting by the same where clause must leave no matching row.
            Shared_(t, "DeleteRecords", where)
            Assert.Equal(0L, CLng(Shared_(t, "GetRecordCount", where)))
        End Sub

    End Class

End Namespace
