' The rules the table classes rest on, through the program's own table classes on a database made from schema.sql.
Imports BaseClasses.Data
Imports GalveTor.Business
Imports Xunit

Public Class TableRulesTests
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub IdentityKeyIsReadBackAndEmptyTextStoresNull()
        Dim t As CustomerTreeTable = CustomerTreeTable.Instance
        Dim first As KeyValue = t.NewRecord("", "Identity A", "owner", "2026-01-02", "note")
        Dim second As KeyValue = t.NewRecord("", "Identity B", "owner", "", "")
        Assert.NotEqual(first.ToString(), second.ToString())
        Dim r As CustomerTreeRecord = t.GetRecord(first, False)
        Assert.Equal("Identity A", r.GetValue(t.CategoryColumn).ToString())
        Assert.Equal(New DateTime(2026, 1, 2), r.GetValue(t.CreatedColumn).ToDateTime())
        Dim row As DataRow = CustomerTreeTable.GetDataTable("Category = 'Identity B'").Rows(0)
        Assert.True(IsDBNull(row("Created")))
        Assert.True(IsDBNull(row("PARENT_ID")))
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberIsRefused()
        Assert.Throws(Of FormatException)(Function() CustomerTreeTable.Instance.NewRecord("abc", "Bad number", "", "", ""))
        Assert.Equal(0, CustomerTreeTable.GetRecordCount("Category = 'Bad number'"))
    End Sub

    <Fact>
    Public Sub PagingReturnsTheRequestedPageAndCountIgnoresPaging()
        For i As Integer = 1 To 5
            CustomerTreeTable.Instance.NewRecord(i.ToString(), "Page " & i, "", "", "")
        Next
        Dim page As CustomerTreeRecord() = CustomerTreeTable.GetRecords("Category LIKE 'Page %'", Nothing, BaseTable.MIN_PAGE_NUMBER + 2, 2)
        Assert.Single(page)
        Assert.Equal("Page 5", page(0).GetValue(CustomerTreeTable.Instance.CategoryColumn).ToString())
        Assert.Equal(5, CustomerTreeTable.GetRecordCount("Category LIKE 'Page %'"))
    End Sub

    <Fact>
    Public Sub CompositeKeyWithADateFetchesAndDeletesOneRow()
        Dim t As EquipmentCalibrationTable = EquipmentCalibrationTable.Instance
        Dim key As KeyValue = t.NewRecord("EQ-K", "2026-03-04 10:00:00", "First", "1", "me", "")
        t.NewRecord("EQ-K", "2026-03-05", "Second", "2", "me", "")
        Assert.Equal("First", t.GetRecord(key.ToString(), False).GetCalibrationTitleFieldValue())
        Assert.Equal("Second", t.GetRecord("EQ-K:2026-03-05 00:00:00", False).GetCalibrationTitleFieldValue())
        EquipmentCalibrationTable.DeleteRecords("EquipmentCode = 'EQ-K' AND CalibrationTitle = 'First'")
        Assert.Null(t.GetRecord(key, False))
        Assert.Equal(1, EquipmentCalibrationTable.GetRecordCount("EquipmentCode = 'EQ-K'"))
    End Sub

    <Fact>
    Public Sub ExportWritesAHeaderAndOneQuotedLinePerMatch()
        CustomerTreeTable.Instance.NewRecord("", "Export, quoted", "o", "", "")
        Dim lines As String() = CustomerTreeTable.Export("Category LIKE 'Export%'").Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(2, lines.Length)
        Assert.StartsWith("ID,PARENT_ID,Category", lines(0))
        Assert.Contains(",""Export, quoted"",o,", lines(1))
    End Sub
End Class
