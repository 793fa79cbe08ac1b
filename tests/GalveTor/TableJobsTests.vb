' 004_GalveTor: the jobs of the table and view classes (list, count, fetch, insert, update, delete, export) on a
' database made from schema.sql, through the program's own shared helpers.
Imports System.Reflection
Imports BaseClasses.Data
Imports GalveTor.Business
Imports Xunit

Namespace GalveTorTests

    Public Class TableJobsTests

        Public Sub New()
            TestDatabase.Fresh()
        End Sub

        Private Shared Function Shared_(ByVal t As Type, ByVal name As String, ByVal ParamArray args As Object()) As Object
            Dim types As Type() = args.Select(Function(a) If(a Is Nothing, GetType(SqlBuilderSortOrder), a.GetType())).ToArray()
            Dim m As MethodInfo = t.GetMethod(name, BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy, Nothing, types, Nothing)
            Assert.True(m IsNot Nothing, t.Name & " has no shared " & name)
            Return m.Invoke(Nothing, args)
        End Function

        Private Shared Function Unique(ByVal col As BaseColumn) As String
            Dim s As String = "T" & Guid.NewGuid().ToString("N")
            Return s.Substring(0, Math.Min(s.Length, If(col.MaxLength > 0, Math.Min(col.MaxLength, 12), 12)))
        End Function

        ''' <summary>Fills every settable column with a value of its type; returns the first text column and its value.</summary>
        Private Shared Function Fill(ByVal rec As BaseRecord, ByVal table As BaseTable, ByRef marker As String) As BaseColumn
            Dim first As BaseColumn = Nothing
            For Each c As BaseColumn In table.TableDefinition.ColumnList
                If TypeOf c Is NumberColumn Then
                    rec.SetString("7", c)
                ElseIf TypeOf c Is DateColumn Then
                    rec.SetString("2024-03-05", c)
                ElseIf TypeOf c Is BooleanColumn Then
                    rec.SetString("true", c)
                ElseIf TypeOf c Is ImageColumn Then
                    rec.SetValue(New ColumnValue(New Byte() {1, 2, 3}), c)
                Else
                    Dim v As String = Unique(c)
                    If first Is Nothing Then first = c : marker = v
                    rec.SetString(v, c)
                End If
            Next
            Return first
        End Function

        <Theory>
        <InlineData("CorrectiveActionTable")> <InlineData("CorrectiveActionTreeTable")> <InlineData("CustomerTable")>
        <InlineData("CustomerAddressTable")> <InlineData("CustomerContactTable")> <InlineData("CustomerTaskTable")>
        <InlineData("CustomerTreeTable")> <InlineData("DistributionTable")> <InlineData("DocumentTable")>
        <InlineData("EmployeeTable")> <InlineData("EmployeeEducationTable")> <InlineData("EmployeeExperianceTable")>
        <InlineData("EmployeePositionTable")> <InlineData("EmployeePositionTreeTable")> <InlineData("EquipmentTable")>
        <InlineData("EquipmentCalibrationTable")> <InlineData("EquipmentMaintenancePlanTable")> <InlineData("EquipmentTypeTable")>
        <InlineData("InventoryTable")> <InlineData("ProductTable")> <InlineData("ProductFlexibleTable")>
        <InlineData("ProductPictureTable")> <InlineData("ProductRevisionTable")> <InlineData("ProductTreeTable")>
        <InlineData("RevisionTable")> <InlineData("SupplierTable")> <InlineData("SupplierAddressTable")>
        <InlineData("SupplierContactTable")> <InlineData("SupplierTaskTable")> <InlineData("SupplierTreeTable")>
        <InlineData("CorrectiveActionsView")> <InlineData("EmployeeListView")> <InlineData("InventoryOnhandView")>
        <InlineData("ProductionOrdersView")> <InlineData("PurchaseOrdersView")> <InlineData("QualityInspectionsView")>
        <InlineData("QualityReturnsView")> <InlineData("SalesOrdersView")> <InlineData("TrainingEventsView")>
        <InlineData("WarehouseReceiptsView")>
        Public Sub EachTableStoresListsCountsUpdatesExportsAndDeletesARow(ByVal className As String)
            Dim t As Type = GetType(CustomerTable).Assembly.GetType("GalveTor.Business." & className, True)
            Dim table As BaseTable = CType(t.GetField("Instance", BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy).GetValue(Nothing), BaseTable)
            Dim keyed As PrimaryKeyTable = TryCast(table, PrimaryKeyTable)
            Dim rec As BaseRecord
            If keyed IsNot Nothing Then
                rec = keyed.CreateRecord()
            Else
                rec = CType(Activator.CreateInstance(t.Assembly.GetType(table.RecordClassName.Split(","c)(0), True), True), BaseRecord)
            End If
            Dim marker As String = Nothing
            Dim col As BaseColumn = Fill(rec, table, marker)
            rec.Save()

            Dim where As String = "[" & col.InternalName & "] = '" & marker & "'"
            Assert.Equal(1L, CLng(Shared_(t, "GetRecordCount", where)))
            Dim found As Array = CType(Shared_(t, "GetRecords", where), Array)
            Assert.Equal(1, found.Length)
            Dim back As BaseRecord = CType(found.GetValue(0), BaseRecord)
            Assert.Equal(marker, back.GetString(col))
            Assert.Equal(1, CType(Shared_(t, "GetDataTable", where), DataTable).Rows.Count)
            Assert.Contains(marker, CStr(Shared_(t, "Export", where)))

            If keyed IsNot Nothing Then
                Dim byId As Object = t.GetMethod("GetRecord", New Type() {GetType(String), GetType(Boolean)}).Invoke(table, New Object() {CType(back, PrimaryKeyRecord).GetID().ToString(), True})
                Assert.Equal(marker, CType(byId, BaseRecord).GetString(col))
                Dim idText As String = CType(back, PrimaryKeyRecord).GetID().ToString()
                Dim other As BaseColumn = Nothing
                For Each c As BaseColumn In table.TableDefinition.ColumnList
                    If TypeOf c Is StringColumn AndAlso c IsNot col AndAlso Not idText.Contains(back.GetString(c)) Then other = c : Exit For
                Next
                If other IsNot Nothing Then
                    back.SetString("changed", other)
                    back.Save()
                    Assert.Equal("changed", CType(CType(Shared_(t, "GetRecords", where), Array).GetValue(0), BaseRecord).GetString(other))
                End If
            End If

            Shared_(t, "DeleteRecords", where)
            Assert.Equal(0L, CLng(Shared_(t, "GetRecordCount", where)))
        End Sub

    End Class

End Namespace
