' 003_CyveNia: the rules its maintenance jobs rest on, through the program's own table and record classes.
Imports BaseClasses.Data
Imports CyveNia.Business
Imports Xunit

Namespace CyveNiaTests

    ''' <summary>
    ''' Checks the maintenance tables' rules directly through their table and record classes,
    ''' without the web pages. Each test starts from a fresh database, adds records through
    ''' NewRecord or CreateRecord and Save, then reads them back with GetRecord, GetRecords,
    ''' GetRecordList, GetRecordCount or Export. The rules covered are identity keys for new
    ''' requests, typed reads of stored values, a blank where clause that deletes nothing, and one
    ''' breakdown code per request.
    ''' </summary>
    Public Class TableRulesTests

        ''' <summary>
        ''' xUnit builds a new instance for each test, so every test runs against its own fresh
        ''' database.
        ''' </summary>
        Public Sub New()
            TestDatabase.Fresh()
        End Sub

        <Fact>
        Public Sub NewRequestGetsItsIdentityKeyAndIsFoundTypedByIt()
            Dim title As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
            ' NewRecord takes the request's fields positionally and returns the new row's key;
            ' here the first is the title, the second the type code and the tenth the request
            ' date.
            Dim first As KeyValue = MaintenanceMandatoryRequestTable.Instance.NewRecord(title, "PREV", "", "EQ", "", "", "", "", "", "2024-05-06", "", "High", "", "Open")
            Dim second As KeyValue = MaintenanceMandatoryRequestTable.Instance.NewRecord(title, "CORR", "", "EQ", "", "", "", "", "", "", "", "", "", "")
            Assert.NotEqual(first.ToString(), second.ToString())
            Dim rec As MaintenanceMandatoryRequestRecord = MaintenanceMandatoryRequestTable.Instance.GetRecord(first.ToString(), False)
            Assert.Equal("PREV", rec.GetValue(MaintenanceMandatoryRequestTable.Instance.TypeCodeColumn).ToString())
            ' The date given as text comes back as a DateTime when read through the record.
            Assert.Equal(New DateTime(2024, 5, 6), rec.GetValue(MaintenanceMandatoryRequestTable.Instance.RequestDateColumn).ToDateTime())
            ' The title is hex characters only, so it can be quoted straight into the where text.
            Dim found As MaintenanceMandatoryRequestRecord() = MaintenanceMandatoryRequestTable.GetRecords("RequestTitle = '" & title & "'")
            Assert.Equal(2, found.Length)
        End Sub

        <Fact>
        Public Sub BlankWhereDeletesNoRequestButExportsThemAll()
            Dim title As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
            MaintenanceMandatoryRequestTable.Instance.NewRecord(title, "", "", "", "", "", "", "", "", "", "", "", "", "")
            ' A where clause of only spaces must delete nothing rather than every request.
            MaintenanceMandatoryRequestTable.DeleteRecords("  ")
            Assert.Equal(1L, MaintenanceMandatoryRequestTable.GetRecordCount("RequestTitle = '" & title & "'"))
            ' An empty where clause makes the export cover all requests.
            Assert.Contains(title, MaintenanceMandatoryRequestTable.Export(""))
        End Sub

        <Fact>
        Public Sub BreakdownBelongsToItsRequestAndTakesACodeOnlyOnce()
            ' The new request's key string is its integer identity, used as the breakdowns'
            ' RequestID.
            Dim id As Integer = Integer.Parse(MaintenanceMandatoryRequestTable.Instance.NewRecord("B", "", "", "", "", "", "", "", "", "", "", "", "", "").ToString())
            Dim recs As New List(Of MaintenanceMandatoryRequestBreakdownRecord)
            For i As Integer = 1 To 2
                ' Both breakdowns are built before either is saved, so only the database's
                ' uniqueness rule can refuse the second.
                Dim r As MaintenanceMandatoryRequestBreakdownRecord = CType(MaintenanceMandatoryRequestBreakdownTable.Instance.CreateRecord(), MaintenanceMandatoryRequestBreakdownRecord)
                r.RequestID = id
                r.BreakdownCode = "ELEC"
                r.Explanation = "x" & i
                recs.Add(r)
            Next
            recs(0).Save()
            ' The same request and breakdown code a second time makes the save throw.
            Assert.Throws(Of Mono.Data.Sqlite.SqliteException)(Sub() recs(1).Save())
            Dim rows As ArrayList = MaintenanceMandatoryRequestBreakdownTable.Instance.GetRecordList(
                New ColumnValueFilter(MaintenanceMandatoryRequestBreakdownTable.Instance.RequestIDColumn, id, BaseFilter.ComparisonOperator.EqualsTo), Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
            Assert.Equal(1, rows.Count)
            ' The row that stayed is the first one saved.
            Assert.Equal("x1", CType(rows(0), MaintenanceMandatoryRequestBreakdownRecord).Explanation)
        End Sub

    End Class

End Namespace
