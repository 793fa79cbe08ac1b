' 004_GalveTor: the rules the table jobs rest on (identity and composite keys, paging and sort, filters, type
' conversion, NULL values, joined views and the query), through the program's own table and record classes.
Imports BaseClasses.Data
Imports GalveTor.Business
Imports Xunit

Namespace GalveTorTests

    ''' <summary>
    ''' Each test builds its rows with fresh codes and checks them through the GalveTor table,
    ''' record, view and query classes. TestSql writes to the database directly where a row only
    ''' needs to exist.
    ''' </summary>
    Public Class TableRulesTests

        Public Sub New()
            TestDatabase.Fresh()
        End Sub

        ''' <summary>
        ''' "R" plus 10 hex digits, 11 characters. The fresh code keeps each test's where clause to
        ''' its own rows.
        ''' </summary>
        Private Shared Function NewCode() As String
            Return "R" & Guid.NewGuid().ToString("N").Substring(0, 10)
        End Function

        <Fact>
        Public Sub IdentityKeyIsReadBackAndTheCompositeKeyFindsTheRowByItsText()
            Dim code As String = NewCode()
            ' The task's key is the customer code followed by the task ID assigned on insert, so
            ' two tasks of the same customer get different key text.
            Dim first As KeyValue = CustomerTaskTable.Instance.NewRecord(code, "first", "2024-01-02", "", "", "")
            Dim second As KeyValue = CustomerTaskTable.Instance.NewRecord(code, "second", "2024-01-03", "", "", "")
            Assert.StartsWith(code & ":", first.ToString())
            Assert.NotEqual(first.ToString(), second.ToString())
            Dim rec As CustomerTaskRecord = CustomerTaskTable.Instance.GetRecord(second.ToString(), False)
            Assert.Equal("second", rec.GetTaskDescriptionFieldValue())
            ' The fetched record's TaskID completes the key text, in the form code:TaskID.
            Assert.Equal(second.ToString(), code & ":" & rec.TaskID)
        End Sub

        <Fact>
        Public Sub TextKeyPartsSelectOneContactOfTheCustomer()
            Dim code As String = NewCode()
            For Each name As String In New String() {"Ann", "Bob"}
                ' Contacts are keyed by customer code and contact name, so the text code:Bob must
                ' pick Bob's row of the two.
                Dim r As CustomerContactRecord = CType(CustomerContactTable.Instance.CreateRecord(), CustomerContactRecord)
                r.CustomerCode = code
                r.ContactName = name
                r.Position = name & " position"
                r.Save()
            Next
            Assert.Equal("Bob position", CustomerContactTable.Instance.GetRecord(code & ":Bob", False).Position)
            Assert.Equal(2L, CustomerContactTable.GetRecordCount("CustomerCode = '" & code & "'"))
        End Sub

        <Fact>
        Public Sub RecordsComeSortedAndPagedAndBlankDeleteKeepsThem()
            Dim prefix As String = NewCode()
            For Each title As String In New String() {"b", "c", "a"}
                AddCustomer(prefix & title, title)
            Next
            Dim order As New SqlBuilderSortOrder()
            ' False sorts by title descending, as the assertions show: c, b, a.
            order.Add(CustomerTable.Instance.CustomerTitleColumn, False)
            Dim where As String = "CustomerCode LIKE '" & prefix & "%'"
            ' The page index is zero-based: with two rows per page, page 1 holds only the third
            ' row, "a", and page 0 holds "c" and "b".
            Dim secondPage As CustomerRecord() = CustomerTable.GetRecords(where, order, 1, 2)
            Assert.Equal(New String() {"a"}, secondPage.Select(Function(r) r.CustomerTitle).ToArray())
            Assert.Equal(New String() {"c", "b"}, CustomerTable.GetRecords(where, order, 0, 2).Select(Function(r) r.CustomerTitle).ToArray())
            ' An empty where clause deletes nothing; all three rows remain.
            CustomerTable.DeleteRecords("")
            Assert.Equal(3L, CustomerTable.GetRecordCount(where))
        End Sub

        <Fact>
        Public Sub TextIsStoredInTheColumnsTypeAndEmptyTextIsNull()
            Dim code As String = NewCode()
            Dim r As EquipmentRecord = CType(EquipmentTable.Instance.CreateRecord(), EquipmentRecord)
            r.EquipmentCode = code
            ' The text setters convert to each column's type: "12.5" to a number, "2020" to a
            ' Short and "2024-02-29" (a leap day) to a date, while empty text becomes NULL.
            r.SetWarrantyCostFieldValue("12.5")
            r.SetModelYearFieldValue("2020")
            r.SetPurchaseDateFieldValue("2024-02-29")
            r.SetWarrantyEndDateFieldValue("")
            r.Save()
            Dim back As EquipmentRecord = EquipmentTable.Instance.GetRecord(code, False)
            Assert.Equal(12.5, back.WarrantyCost)
            Assert.Equal(CShort(2020), back.ModelYear)
            Assert.Equal(New DateTime(2024, 2, 29), back.PurchaseDate)
            Assert.True(back.GetWarrantyEndDateValue().IsNull)
            ' Filtering in SQL with IS NULL and a numeric comparison shows the values were stored
            ' with the column types, not as text.
            Assert.Equal(1L, EquipmentTable.GetRecordCount("EquipmentCode = '" & code & "' AND WarrantyEndDate IS NULL AND WarrantyCost > 12"))
            ' Text that is not a number is rejected when it is set, before any save.
            Assert.Throws(Of FormatException)(Sub() back.SetWarrantyCostFieldValue("twelve"))
        End Sub

        <Fact>
        Public Sub IssuesViewJoinsTheIssueWithItsCustomerAndProduct()
            Dim code As String = NewCode()
            AddCustomer(code, "Joined customer")
            ' The issue is inserted directly, so the view is the only place where the customer's
            ' title joins it.
            TestSql("INSERT INTO [Issue] ([CustomerCode], [IssueTitle]) VALUES ('" & code & "', 'Broken')")
            Dim rows As IssuesRecord() = IssuesView.GetRecords("CustomerCode = '" & code & "'")
            Assert.Equal("Joined customer", Assert.Single(rows).CustomerTitle)
            Assert.Contains("Broken", IssuesView.Export("CustomerCode = '" & code & "'"))
        End Sub

        <Fact>
        Public Sub ProductQueryJoinsTheProductWithItsPicture()
            Dim code As String = NewCode()
            ' Both products get a revision row, so the picture is the only difference between
            ' them.
            ProductTable.Instance.NewRecord(code, "Pictured", "", "", "", "", "", "", "", "", "", "")
            Dim pic As ProductPictureRecord = CType(ProductPictureTable.Instance.CreateRecord(), ProductPictureRecord)
            pic.ProductCode = code
            pic.Save()
            Dim plain As String = NewCode()
            ProductTable.Instance.NewRecord(plain, "No picture", "", "", "", "", "", "", "", "", "", "")
            ProductRevisionTable.Instance.NewRecord(code, "1", "", "", "")
            ProductRevisionTable.Instance.NewRecord(plain, "1", "", "", "")
            Dim where As String = "Product.ProductCode IN ('" & code & "', '" & plain & "')"
            Dim rows As ShowProductTablePageRecord() = ShowProductTablePageQuery.GetRecords(where)
            ' Only the product with a picture row comes back from the query.
            Assert.Equal("Pictured", Assert.Single(rows).ProductName_Product)
        End Sub

        Private Shared Sub AddCustomer(ByVal code As String, ByVal title As String)
            Dim r As CustomerRecord = CType(CustomerTable.Instance.CreateRecord(), CustomerRecord)
            r.CustomerCode = code
            r.CustomerTitle = title
            r.Save()
        End Sub

        ''' <summary>
        ''' Runs one SQL statement on enterprise.db in the AppDomain's DataDirectory, bypassing the
        ''' table classes. Using closes the connection and command even when the statement fails.
        ''' </summary>
        Private Shared Sub TestSql(ByVal sql As String)
            Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, "enterprise.db")), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
