' 004_GalveTor: the jobs of its pages (reports, customers, suppliers, tasks, employees, equipment, products,
' corrective actions, the large-list selector), through the running site as a new user does them.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace GalveTorTests

    Public Class PageJobsTests

        Private Const UI As String = "004_GalveTor/src/UI/"

        ''' <summary>The site's database: report views and lookup lists have no page that adds their rows.</summary>
        Private Shared Function Exec(ByVal sql As String, ByVal ParamArray args As Object()) As Object
            Dim root As String = AppDomain.CurrentDomain.BaseDirectory
            While Not IO.File.Exists(IO.Path.Combine(root, "schema.sql"))
                root = IO.Path.GetDirectoryName(root.TrimEnd("/"c))
            End While
            Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(root, "App_Data", "enterprise.db")), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
                For i As Integer = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                con.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Shared Function Code(ByVal prefix As String) As String
            Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
        End Function

        Private Shared Function Changes(ByVal ParamArray pairs As String()) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For i As Integer = 0 To pairs.Length - 1 Step 2
                d(pairs(i)) = pairs(i + 1)
            Next
            Return d
        End Function

        ''' <summary>Clicks a button by its ID: a theme button or menu item posts back through its inner link.</summary>
        Private Shared Sub Click(ByVal b As Browser, ByVal id As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing)
            Dim m As Match = Regex.Match(b.Html, "__doPostBack\(&#39;((?:[^&]*\$)?" & Regex.Escape(id) & "(?:\$_Button)?)&#39;")
            b.Click(If(m.Success, m.Groups(1).Value, id), changes)
        End Sub

        ''' <summary>The full names of the row fields (or row buttons) with this ID, in row order.</summary>
        Private Shared Function Rows(ByVal b As Browser, ByVal id As String) As List(Of String)
            Return Regex.Matches(b.Html, "name=""([^""]*\$" & id & ")""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
        End Function

        ''' <summary>The page from its grid on (the filter lists above it hold the column values too).</summary>
        Private Shared Function Grid(ByVal b As Browser) As String
            Return b.Html.Substring(Math.Max(0, b.Html.IndexOf("class=""grid""")))
        End Function

        Private Shared Function TotalItems(ByVal b As Browser) As String
            Return Regex.Match(b.Html, "TotalItemsLabel"">(\d+)<").Groups(1).Value
        End Function

        <Fact>
        Public Sub ReportPagesListTheirViewsRows()
            Dim reports As String(,) = {{"InventoryOnhand", "InventoryName"}, {"ProductionOrders", "InventoryName"}, {"PurchaseOrders", "SupplierTitle"},
                                        {"QualityReturns", "PartName"}, {"SalesOrders", "CustomerTitle"}, {"TrainingEvents", "EventTitle"},
                                        {"WarehouseReceipts", "InventoryName"}, {"QualityInspections", "PartName"}}
            For i As Integer = 0 To reports.GetLength(0) - 1
                Dim marker As String = Code("V")
                Exec("INSERT INTO [" & reports(i, 0) & "] ([" & reports(i, 1) & "]) VALUES (@p0)", marker)
                Dim b As New Browser()
                b.Open(UI & "Show" & reports(i, 0) & "TablePage.aspx")
                Click(b, reports(i, 0) & "SearchButton", Changes(reports(i, 0) & "SearchAreaTextBox", marker))
                Assert.Equal("1", TotalItems(b))
                Assert.Contains(marker, Grid(b))
            Next
        End Sub

        <Fact>
        Public Sub WarehouseReceiptsSearchFilterSortPageAndExport()
            Dim m As String = Code("W")
            For i As Integer = 1 To 12
                Exec("INSERT INTO [WarehouseReceipts] ([ReceiptNo], [WaybillNo], [Location], [ReceiptDescription]) VALUES (@p0, @p1, @p2, @p3)", i, m & "-" & i.ToString("00"), If(i Mod 2 = 0, m & "-even", m & "-odd"), m)
            Next
            Dim b As New Browser()
            b.Open(UI & "ShowWarehouseReceiptsTablePage.aspx")
            Click(b, "WarehouseReceiptsSearchButton", Changes("WarehouseReceiptsSearchAreaTextBox", m))
            Assert.Equal("12", TotalItems(b))
            Click(b, "WaybillNoLabel1Button")
            Click(b, "WaybillNoLabel1Button")
            Assert.Contains(m & "-11", Grid(b))
            Assert.True(Grid(b).IndexOf(m & "-12") < Grid(b).IndexOf(m & "-11"), "descending sort")
            Assert.DoesNotContain(m & "-01", Grid(b))
            b.Click("_NextButton")
            Assert.Contains(m & "-01", Grid(b))
            Assert.DoesNotContain(m & "-12", Grid(b))
            Click(b, "WarehouseReceiptsSearchButton", Changes("LocationFilterDropDownList", m & "-even"))
            Assert.Equal("6", TotalItems(b))
            Click(b, "WarehouseReceiptsExportButton")
            Assert.StartsWith("ReceiptNo", b.Html.TrimStart())
            Assert.Equal(7, b.Html.Trim().Split(ControlChars.Lf).Length)
        End Sub

        <Fact>
        Public Sub SalesOrdersShowPageAndGrandTotals()
            Dim m As String = Code("S")
            For i As Integer = 1 To 11
                Exec("INSERT INTO [SalesOrders] ([OrderNo], [CustomerTitle], [GrandTotal]) VALUES (@p0, @p1, @p2)", m & "-" & i.ToString("00"), m, 10)
            Next
            Dim b As New Browser()
            b.Open(UI & "ShowSalesOrdersTablePage.aspx")
            Click(b, "SalesOrdersSearchButton", Changes("CustomerTitleFilterDropDownList", m))
            Assert.Equal("100.00", Regex.Match(b.Html, "GrandTotalPageTotal"">([^<]*)<").Groups(1).Value)
            Assert.Equal("110.00", Regex.Match(b.Html, "GrandTotalGrandTotal"">([^<]*)<").Groups(1).Value)
        End Sub

        <Fact>
        Public Sub MenuLeadsFromReportToReport()
            Dim b As New Browser()
            b.Open(UI & "ShowWarehouseReceiptsTablePage.aspx")
            Click(b, "_Menu11MenuItem")
            Assert.Contains("ShowSalesOrdersTablePage.aspx", b.Url)
            Assert.Contains("<title>", b.Html)
            Assert.Contains("Sales Orders", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerIsAddedEditedWithATaskShownAndDeleted()
            Dim b As New Browser()
            Dim c As String = Code("C")
            b.Open(UI & "ShowCustomerTablePage.aspx")
            Click(b, "CustomerNewButton")
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            Click(b, "SaveButton", Changes("CustomerCode", c, "CustomerTitle", "Acme " & c, "CustomerSince", "2024-03-05"))
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            Click(b, "CustomerSearchButton", Changes("CustomerSearchAreaTextBox", c))
            Assert.Equal("1", TotalItems(b))
            b.Click(Rows(b, "CustomerRecordRowEditButton")(0))
            Assert.Contains("EditCustomerPage.aspx?Key=" & c, b.Url)
            Click(b, "CustomerTaskAddButton")
            Click(b, "SaveButton", Changes("CustomerType", "Retail", Rows(b, "TaskDescription")(0), "Call " & c, Rows(b, "TaskDate")(0), "2024-04-01"))
            b.Open(UI & "ShowCustomerPage.aspx?Key=" & c)
            Assert.Contains("Acme " & c, b.Html)
            Assert.Contains("Retail", b.Html)
            Assert.Contains("Call " & c, b.Html)
            b.Open(UI & "ShowCustomerTablePage.aspx")
            Click(b, "CustomerSearchButton", Changes("CustomerSearchAreaTextBox", c))
            Click(b, "CustomerDeleteButton", Changes(Rows(b, "CustomerRecordRowSelection")(0), "on"))
            Assert.Equal("0", TotalItems(b))
        End Sub

        <Fact>
        Public Sub SupplierIsAddedShownAndEdited()
            Dim b As New Browser()
            Dim s As String = Code("S")
            b.Open(UI & "ShowSupplierTablePage.aspx")
            Click(b, "SupplierNewButton")
            Assert.Contains("AddSupplierPage.aspx", b.Url)
            Click(b, "SaveButton", Changes("SupplierCode", s, "SupplierTitle", "Parts " & s))
            Click(b, "SupplierSearchButton", Changes("SupplierSearchAreaTextBox", s))
            b.Click(Rows(b, "SupplierRecordRowViewButton")(0))
            Assert.Contains("ShowSupplierPage.aspx?Key=" & s, b.Url)
            Assert.Contains("Parts " & s, b.Html)
            b.Open(UI & "EditSupplierPage.aspx?Key=" & s)
            Click(b, "SaveButton", Changes("SupplierType", "Metal"))
            Assert.Equal("Metal", Exec("SELECT [SupplierType] FROM [Supplier] WHERE [SupplierCode] = @p0", s))
        End Sub

        <Fact>
        Public Sub CustomerAndSupplierTasksAreAddedEditedAndShown()
            For Each who As String In New String() {"Customer", "Supplier"}
                Dim owner As String = Code("O")
                Exec("INSERT INTO [" & who & "] ([" & who & "Code], [" & who & "Title]) VALUES (@p0, @p0)", owner)
                Dim b As New Browser()
                b.Open(UI & "Show" & who & "TaskTablePage.aspx")
                Click(b, who & "TaskNewButton")
                Assert.Contains("Add" & who & "TaskPage.aspx", b.Url)
                Click(b, "SaveButton", Changes("TaskDate", "2024-05-06", "TaskDescription", "Visit " & owner, who & "Code", owner))
                Assert.Contains("Show" & who & "TaskTablePage.aspx", b.Url)
                Click(b, who & "TaskSearchButton", Changes(who & "TaskSearchAreaTextBox", "Visit " & owner))
                b.Click(Rows(b, who & "TaskRecordRowEditButton")(0))
                Assert.Contains("Edit" & who & "TaskPage.aspx", b.Url)
                Click(b, "SaveButton", Changes("TaskDescription", "Revisit " & owner))
                b.Open(UI & "Show" & who & "TaskTablePage.aspx")
                Click(b, who & "TaskSearchButton", Changes(who & "TaskSearchAreaTextBox", owner))
                b.Click(Rows(b, who & "TaskRecordRowViewButton")(0))
                Assert.Contains("Show" & who & "TaskPage.aspx", b.Url)
                Assert.Contains("Revisit " & owner, b.Html)
            Next
        End Sub

        <Fact>
        Public Sub EmployeeIsAddedWithAPositionAndShown()
            Dim e As String = Code("E")
            Exec("INSERT INTO [EmployeePositionTree] ([PositionCode], [PositionName]) VALUES (@p0, @p1)", e, "Head of " & e)
            Dim pos As String = Exec("SELECT [ID] FROM [EmployeePositionTree] WHERE [PositionCode] = @p0", e).ToString()
            Dim b As New Browser()
            b.Open(UI & "ShowEmployeeTablePage.aspx")
            Click(b, "EmployeeNewButton")
            Click(b, "EmployeePositionAddButton", Changes("EmployeeNo", e, "FullName", "Ann " & e))
            Click(b, "SaveButton", Changes("EmployeeNo", e, "FullName", "Ann " & e, "BirthDate", "1990-01-02",
                                          Rows(b, "PositionID")(0), pos, Rows(b, "StartDate")(0), "2024-01-01"))
            Assert.Contains("ShowEmployeeTablePage.aspx", b.Url)
            b.Open(UI & "ShowEmployeePage.aspx?Key=" & e)
            Assert.Contains("Ann " & e, b.Html)
            Assert.Contains("Head of " & e, b.Html)
        End Sub

        <Fact>
        Public Sub EquipmentIsAddedWithCalibrationAndPlanThenEditedAndShown()
            Dim q As String = Code("Q")
            Dim b As New Browser()
            b.Open(UI & "ShowEquipmentTablePage.aspx")
            Click(b, "EquipmentNewButton")
            Click(b, "EquipmentCalibrationAddButton", Changes("EquipmentCode", q))
            Click(b, "EquipmentMaintenancePlanAddButton")
            Click(b, "SaveButton", Changes("EquipmentCode", q, "Description", "Lathe " & q, "ModelYear", "2020",
                                          Rows(b, "CalibrationTitle")(0), "Gauge " & q, Rows(b, "CalibrationDate")(0), "2024-02-03", Rows(b, "PlanCode")(0), "P" & q))
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)
            b.Open(UI & "EditEquipmentPage.aspx?Key=" & q)
            Click(b, "SaveButton", Changes("Model", "X7"))
            b.Open(UI & "ShowEquipmentPage.aspx?Key=" & q)
            Assert.Contains("Lathe " & q, b.Html)
            Assert.Contains("X7", b.Html)
            Assert.Contains("Gauge " & q, b.Html)
            Assert.Contains("P" & q, b.Html)
        End Sub

        <Fact>
        Public Sub ProductIsAddedEditedAndShownWithItsPicture()
            Dim p As String = Code("P")
            Dim b As New Browser()
            b.Open(UI & "AddProductPage.aspx")
            Click(b, "SaveButton", Changes("ProductCode", p, "ProductName", "Widget " & p))
            Exec("INSERT INTO [ProductPicture] ([ProductCode], [Picture]) VALUES (@p0, @p1)", p, New Byte() {137, 80, 78, 71})
            b.Open(UI & "ShowProductTablePage.aspx")
            Click(b, "ProductSearchButton", Changes("ProductSearchAreaTextBox", p))
            b.Click(Rows(b, "ProductRecordRowViewButton")(0))
            Assert.Contains("ShowProductPage.aspx?Key=" & p, b.Url)
            Assert.Contains("Widget " & p, b.Html)
            Assert.Contains("data:image;base64,iVBORw==", b.Html)
            b.Open(UI & "EditProductPage.aspx?Key=" & p)
            Click(b, "SaveButton", Changes("UnitCode", "EA"))
            Assert.Equal("EA", Exec("SELECT [UnitCode] FROM [Product] WHERE [ProductCode] = @p0", p))
        End Sub

        <Fact>
        Public Sub CorrectiveActionsAreAddedListedShownAndEdited()
            Dim m As String = Code("A")
            Dim b As New Browser()
            b.Open(UI & "AddCorrectiveActionByCustomerPage.aspx")
            Click(b, "SaveButton", Changes("Originator", "Ann", "SubjectOfCAR", m & " cracked", "ResponseRequiredDate", "2024-06-01"))
            b.Open(UI & "AddCorrectiveActionToSupplierPage.aspx")
            Click(b, "SaveButton", Changes("CARNo", m, "Originator", "Bob", "SubjectOfCAR", m & " bent"))
            b.Open(UI & "ShowCorrectiveActionTablePage.aspx")
            Click(b, "CorrectiveActionSearchButton", Changes("CorrectiveActionSearchAreaTextBox", m))
            Assert.Equal("2", TotalItems(b))
            b.Click(Rows(b, "CorrectiveActionRecordRowEditButton")(0))
            Assert.Contains("EditCorrectiveActionPage.aspx?Key=", b.Url)
            Dim key As String = b.Url.Substring(b.Url.IndexOf("Key=") + 4)
            Click(b, "SaveButton", Changes("RootCause", "Wear " & m, "CorrectiveActionFieldValue", "Replace " & m))
            b.Open(UI & "ShowCorrectiveActionPage.aspx?Key=" & key)
            Assert.Contains("Wear " & m, b.Html)
            Assert.Contains("Replace " & m, b.Html)
        End Sub

        <Fact>
        Public Sub LargeListLinkOpensTheSelectorWhichSearchesPagesAndSelects()
            Dim m As String = Code("K")
            For i As Integer = 1 To 11
                Exec("INSERT INTO [CustomerTree] ([Category]) VALUES (@p0)", m & " " & Chr(64 + i))
            Next
            Dim b As New Browser()
            b.Open(UI & "AddCustomerPage.aspx")
            Dim link As String = Net.WebUtility.HtmlDecode(Regex.Match(b.Html, "id=""CategoryIDFvLlsHyperLink""[^>]*href=""([^""]*)""").Groups(1).Value)
            Assert.Contains("LargeListSelector.aspx?Table=GalveTor.Business.CustomerTreeTable&Field=ID&DisplayField=Category&Target=CategoryID", link)
            b.Open(link)
            Click(b, "SearchButtonCtl", Changes("SearchTextBoxTextBoxCtl", m))
            Assert.Contains(m & " J", b.Html)
            Assert.DoesNotContain(m & " K", b.Html)
            b.Click("_NextButton")
            Assert.Contains(m & " K", b.Html)
            Click(b, "SearchButtonCtl", Changes("SearchTextBoxTextBoxCtl", "", "StartsWithTextBoxCtl", m & " C"))
            Assert.Equal(1, Regex.Matches(b.Html, "\$SenderButton&#39;").Count)
            Click(b, "SenderButton")
            Dim id As String = Exec("SELECT [ID] FROM [CustomerTree] WHERE [Category] = @p0", m & " C").ToString()
            Assert.Contains("updateTarget('" & id & "', '" & m & " C');", b.Html)
        End Sub

    End Class

End Namespace
