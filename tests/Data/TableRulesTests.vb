' Key text with a date part, and CSV export, through the program's own table classes on a database made from schema.sql.
Imports BaseClasses.Data
Imports GalveTor.Business
Imports Xunit

''' <summary>
''' Exercises key text that carries a date part, and the quoting in CSV export.
''' </summary>
Public Class TableRulesTests
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub CompositeKeyWithADateFetchesAndDeletesOneRow()
        Dim t As EquipmentCalibrationTable = EquipmentCalibrationTable.Instance
        ' Equipment code plus calibration date form the key. The returned KeyValue's text is used
        ' to fetch the first row.
        Dim key As KeyValue = t.NewRecord("EQ-K", "2026-03-04 10:00:00", "First", "1", "me", "")
        t.NewRecord("EQ-K", "2026-03-05", "Second", "2", "me", "")
        Assert.Equal("First", t.GetRecord(key.ToString(), False).GetCalibrationTitleFieldValue())
        ' The date stored without a time comes back in the key text as midnight, as code:date
        ' time. For example, "2026-03-05" is found by "EQ-K:2026-03-05 00:00:00".
        Assert.Equal("Second", t.GetRecord("EQ-K:2026-03-05 00:00:00", False).GetCalibrationTitleFieldValue())
        ' Deletes by title, so only the first row goes. The second row keeps the count at one.
        EquipmentCalibrationTable.DeleteRecords("EquipmentCode = 'EQ-K' AND CalibrationTitle = 'First'")
        Assert.Null(t.GetRecord(key, False))
        Assert.Equal(1, EquipmentCalibrationTable.GetRecordCount("EquipmentCode = 'EQ-K'"))
    End Sub

    <Fact>
    Public Sub ExportWritesAHeaderAndOneQuotedLinePerMatch()
        CustomerTreeTable.Instance.NewRecord("", "Export, quoted", "o", "", "")
        ' Splitting on CRLF with RemoveEmptyEntries drops the empty piece after the last line
        ' ending.
        Dim lines As String() = CustomerTreeTable.Export("Category LIKE 'Export%'").Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(2, lines.Length)
        Assert.StartsWith("ID,PARENT_ID,Category", lines(0))
        ' The category holds a comma, so it is written in double quotes, while "o" is not quoted.
        Assert.Contains(",""Export, quoted"",o,", lines(1))
    End Sub
End Class
