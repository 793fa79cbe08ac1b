' 004_GalveTor: the jobs of its pages (reports, customers, suppliers, tasks, employees, equipment, products,
' corrective actions, the large-list selector), through the running site as a new user does them.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace GalveTorTests

    ''' <summary>
    ''' Drives the 004_GalveTor pages through Browser. Rows are inserted directly with SiteSql when
    ''' only the page's reading side is under test.
    ''' </summary>
    Public Class PageJobsTests

        ''' <summary>
        ''' Page paths are given relative to the site, from this folder on.
        ''' </summary>
        Private Const UI As String = "004_GalveTor/src/UI/"

        ''' <summary>The page from its grid on (the filter lists above it hold the column values too).</summary>
        Private Shared Function Grid(ByVal b As Browser) As String
            ' Cuts the page from the first grid on, because the filter lists above it also hold
            ' column values and would satisfy a Contains on the whole page. With no grid, IndexOf
            ' returns -1, Math.Max makes it 0, and the whole page is returned.
            Return b.Html.Substring(Math.Max(0, b.Html.IndexOf("class=""grid""")))
        End Function

        Private Shared Function TotalItems(ByVal b As Browser) As String
            ' The digits inside the element whose id ends in TotalItemsLabel. This is an empty
            ' string when the page has no such label.
            Return Regex.Match(b.Html, "TotalItemsLabel"">(\d+)<").Groups(1).Value
        End Function

        <Fact>
        Public Sub ReportPagesListTheirViewsRows()
            ' Each pair names a view (its table name, and the prefix of its page and control
            ' names) and a text column that the search box reaches.
            Dim reports As String(,) = {{"InventoryOnhand", "InventoryName"}, {"ProductionOrders", "InventoryName"}, {"PurchaseOrders", "SupplierTitle"},
                                        {"QualityReturns", "PartName"}, {"SalesOrders", "CustomerTitle"}, {"TrainingEvents", "EventTitle"},
                                        {"WarehouseReceipts", "InventoryName"}, {"QualityInspections", "PartName"}}
            For i As Integer = 0 To reports.GetLength(0) - 1
                Dim marker As String = Code("V")
                ' Fills only that one column, with a marker from Code, so the search for the
                ' marker finds exactly this row.
                SiteSql("INSERT INTO [" & reports(i, 0) & "] ([" & reports(i, 1) & "]) VALUES (@p0)", marker)
                Dim b As New Browser()
                b.Open(UI & "Show" & reports(i, 0) & "TablePage.aspx")
                ' Sets the search box to the marker and posts the page through the search button.
                b.Click(reports(i, 0) & "SearchButton", Changes(reports(i, 0) & "SearchAreaTextBox", marker))
                Assert.Equal("1", TotalItems(b))
                Assert.Contains(marker, Grid(b))
            Next
        End Sub

        <Fact>
        Public Sub WarehouseReceiptsSearchFilterSortPageAndExport()
            ' Twelve receipts share m in their description. Waybills run m-01 to m-12. Even
            ' receipt numbers get location m-even and odd ones m-odd, so six of each.
            Dim m As String = Code("W")
            For i As Integer = 1 To 12
                SiteSql("INSERT INTO [WarehouseReceipts] ([ReceiptNo], [WaybillNo], [Location], [ReceiptDescription]) VALUES (@p0, @p1, @p2, @p3)", i, m & "-" & i.ToString("00"), If(i Mod 2 = 0, m & "-even", m & "-odd"), m)
            Next
            Dim b As New Browser()
            b.Open(UI & "ShowWarehouseReceiptsTablePage.aspx")
            b.Click("WarehouseReceiptsSearchButton", Changes("WarehouseReceiptsSearchAreaTextBox", m))
            Assert.Equal("12", TotalItems(b))
            ' The first click on the waybill header sorts ascending and the second sorts
            ' descending.
            b.Click("WaybillNoLabel1Button")
            b.Click("WaybillNoLabel1Button")
            ' Ten rows per page, as the page total in the sales-order test also shows: descending,
            ' page one holds m-12 down to m-03, so m-01 is not yet shown.
            Assert.Contains(m & "-11", Grid(b))
            Assert.True(Grid(b).IndexOf(m & "-12") < Grid(b).IndexOf(m & "-11"), "descending sort")
            Assert.DoesNotContain(m & "-01", Grid(b))
            ' The next page holds the remaining m-02 and m-01.
            b.Click("_NextButton")
            Assert.Contains(m & "-01", Grid(b))
            Assert.DoesNotContain(m & "-12", Grid(b))
            ' The search text m stays in its box, and the location filter narrows the rows to the
            ' six even receipts.
            b.Click("WarehouseReceiptsSearchButton", Changes("LocationFilterDropDownList", m & "-even"))
            Assert.Equal("6", TotalItems(b))
            ' Export answers with the CSV of the current filter in place of the page.
            b.Click("WarehouseReceiptsExportButton")
            Assert.StartsWith("ReceiptNo", b.Html.TrimStart())
            ' One header line plus the six filtered rows makes seven. Splitting on LF counts lines
            ' whether they end in LF or CRLF, and Trim drops the final line ending.
            Assert.Equal(7, b.Html.Trim().Split(ControlChars.Lf).Length)
        End Sub

        <Fact>
        Public Sub SalesOrdersShowPageAndGrandTotals()
            ' Eleven orders for customer m, each with a grand total of 10.
            Dim m As String = Code("S")
            For i As Integer = 1 To 11
                SiteSql("INSERT INTO [SalesOrders] ([OrderNo], [CustomerTitle], [GrandTotal]) VALUES (@p0, @p1, @p2)", m & "-" & i.ToString("00"), m, 10)
            Next
            Dim b As New Browser()
            b.Open(UI & "ShowSalesOrdersTablePage.aspx")
            b.Click("SalesOrdersSearchButton", Changes("CustomerTitleFilterDropDownList", m))
            ' With ten rows per page, the page total is 10 × 10 = 100.00, while the grand total
            ' covers all 11 rows: 110.00.
            Assert.Equal("100.00", Regex.Match(b.Html, "GrandTotalPageTotal"">([^<]*)<").Groups(1).Value)
            Assert.Equal("110.00", Regex.Match(b.Html, "GrandTotalGrandTotal"">([^<]*)<").Groups(1).Value)
        End Sub

        <Fact>
        Public Sub MenuLeadsFromReportToReportAndToTheLists()
            Dim b As New Browser()
            b.Open(UI & "ShowWarehouseReceiptsTablePage.aspx")
            ' This menu item leads from the warehouse report to the sales-order report, whose page
            ' also links to the customer list.
            b.Click("_Menu11MenuItem")
            Assert.Contains("ShowSalesOrdersTablePage.aspx", b.Url)
            Assert.Contains("<title>", b.Html)
            Assert.Contains("Sales Orders", b.Html)
            Assert.Contains("href=""ShowCustomerTablePage.aspx""", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerIsAddedEditedWithATaskShownAndDeleted()
            Dim b As New Browser()
            Dim c As String = Code("C")
            b.Open(UI & "ShowCustomerTablePage.aspx")
            b.Click("CustomerNewButton")
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            ' Saving a new customer returns to the customer list.
            b.Click("SaveButton", Changes("CustomerCode", c, "CustomerTitle", "Acme " & c, "CustomerSince", "2024-03-05"))
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            b.Click("CustomerSearchButton", Changes("CustomerSearchAreaTextBox", c))
            Assert.Equal("1", TotalItems(b))
            ' RowFields gives the posted names of a per-row control; index 0 is the first grid
            ' row.
            b.Click(b.RowFields("CustomerRecordRowEditButton")(0))
            ' The edit page is keyed by the customer code.
            Assert.Contains("EditCustomerPage.aspx?Key=" & c, b.Url)
            b.Click("CustomerTaskAddButton")
            ' The new task row's fields are only known after the add-row postback, so they are
            ' looked up by RowFields on the page that postback returned.
            b.Click("SaveButton", Changes("CustomerType", "Retail", b.RowFields("TaskDescription")(0), "Call " & c, b.RowFields("TaskDate")(0), "2024-04-01"))
            ' With the task saved above, the customer ends up with eleven tasks.
            For i As Integer = 1 To 10
                SiteSql("INSERT INTO [CustomerTask] ([CustomerCode], [TaskDescription]) VALUES (@p0, @p1)", c, "Later " & c & "-" & i)
            Next
            b.Open(UI & "ShowCustomerPage.aspx?Key=" & c)
            Assert.Contains("Acme " & c, b.Html)
            Assert.Contains("Retail", b.Html)
            Assert.Contains("Call " & c, b.Html)
            ' The > and < require the whole cell text, so a longer text that merely contains it
            ' does not match.
            Assert.Contains(">Later " & c & "-10<", b.Html)
            b.Open(UI & "ShowCustomerTablePage.aspx")
            b.Click("CustomerSearchButton", Changes("CustomerSearchAreaTextBox", c))
            ' Ticks the first row's selection box, then posts the delete button.
            b.Click("CustomerDeleteButton", Changes(b.RowFields("CustomerRecordRowSelection")(0), "on"))
            Assert.Equal("0", TotalItems(b))
        End Sub

        <Fact>
        Public Sub SupplierIsAddedShownAndEdited()
            Dim b As New Browser()
            Dim s As String = Code("S")
            b.Open(UI & "ShowSupplierTablePage.aspx")
            b.Click("SupplierNewButton")
            Assert.Contains("AddSupplierPage.aspx", b.Url)
            b.Click("SaveButton", Changes("SupplierCode", s, "SupplierTitle", "Parts " & s))
            b.Click("SupplierSearchButton", Changes("SupplierSearchAreaTextBox", s))
            b.Click(b.RowFields("SupplierRecordRowViewButton")(0))
            Assert.Contains("ShowSupplierPage.aspx?Key=" & s, b.Url)
            Assert.Contains("Parts " & s, b.Html)
            b.Open(UI & "EditSupplierPage.aspx?Key=" & s)
            b.Click("SaveButton", Changes("SupplierType", "Metal"))
            ' SiteSql's scalar result is compared directly with the saved text.
            Assert.Equal("Metal", SiteSql("SELECT [SupplierType] FROM [Supplier] WHERE [SupplierCode] = @p0", s))
        End Sub

        <Fact>
        Public Sub CustomerAndSupplierTasksAreAddedEditedAndShown()
            ' The same add, search, edit and show steps run for customer tasks and supplier tasks;
            ' every page and control name is built from who.
            For Each who As String In New String() {"Customer", "Supplier"}
                Dim owner As String = Code("O")
                ' The owner row is inserted first, with its code also used as its title, so the
                ' task saved below has an existing owner.
                SiteSql("INSERT INTO [" & who & "] ([" & who & "Code], [" & who & "Title]) VALUES (@p0, @p0)", owner)
                Dim b As New Browser()
                b.Open(UI & "Show" & who & "TaskTablePage.aspx")
                b.Click(who & "TaskNewButton")
                Assert.Contains("Add" & who & "TaskPage.aspx", b.Url)
                b.Click("SaveButton", Changes("TaskDate", "2024-05-06", "TaskDescription", "Visit " & owner, who & "Code", owner))
                Assert.Contains("Show" & who & "TaskTablePage.aspx", b.Url)
                ' Searching by the new description finds only this task.
                b.Click(who & "TaskSearchButton", Changes(who & "TaskSearchAreaTextBox", "Visit " & owner))
                b.Click(b.RowFields(who & "TaskRecordRowEditButton")(0))
                Assert.Contains("Edit" & who & "TaskPage.aspx", b.Url)
                b.Click("SaveButton", Changes("TaskDescription", "Revisit " & owner))
                b.Open(UI & "Show" & who & "TaskTablePage.aspx")
                ' After the edit the description reads "Revisit owner", which a search by the
                ' owner code alone also matches.
                b.Click(who & "TaskSearchButton", Changes(who & "TaskSearchAreaTextBox", owner))
                b.Click(b.RowFields(who & "TaskRecordRowViewButton")(0))
                Assert.Contains("Show" & who & "TaskPage.aspx", b.Url)
                Assert.Contains("Revisit " & owner, b.Html)
            Next
        End Sub

        <Fact>
        Public Sub EmployeeIsAddedWithAPositionAndShown()
            ' The position is inserted directly, and its ID is read back to choose it in the
            ' employee row's PositionID field.
            Dim e As String = Code("E")
            SiteSql("INSERT INTO [EmployeePositionTree] ([PositionCode], [PositionName]) VALUES (@p0, @p1)", e, "Head of " & e)
            Dim pos As String = SiteSql("SELECT [ID] FROM [EmployeePositionTree] WHERE [PositionCode] = @p0", e).ToString()
            Dim b As New Browser()
            b.Open(UI & "ShowEmployeeTablePage.aspx")
            b.Click("EmployeeNewButton")
            ' The add-row postback carries the employee fields so they are not lost. The save sets
            ' them again together with the new position row's fields.
            b.Click("EmployeePositionAddButton", Changes("EmployeeNo", e, "FullName", "Ann " & e))
            b.Click("SaveButton", Changes("EmployeeNo", e, "FullName", "Ann " & e, "BirthDate", "1990-01-02",
                                          b.RowFields("PositionID")(0), pos, b.RowFields("StartDate")(0), "2024-01-01"))
            Assert.Contains("ShowEmployeeTablePage.aspx", b.Url)
            b.Open(UI & "ShowEmployeePage.aspx?Key=" & e)
            Assert.Contains("Ann " & e, b.Html)
            ' The show page shows the position's name, not the ID that was saved.
            Assert.Contains("Head of " & e, b.Html)
        End Sub

        <Fact>
        Public Sub EquipmentIsAddedWithCalibrationAndPlanThenEditedAndShown()
            Dim q As String = Code("Q")
            Dim b As New Browser()
            b.Open(UI & "ShowEquipmentTablePage.aspx")
            b.Click("EquipmentNewButton")
            ' Each add-row postback adds one child row: one calibration row and one maintenance
            ' plan row. Index 0 below addresses each new row.
            b.Click("EquipmentCalibrationAddButton", Changes("EquipmentCode", q))
            b.Click("EquipmentMaintenancePlanAddButton")
            b.Click("SaveButton", Changes("EquipmentCode", q, "Description", "Lathe " & q, "ModelYear", "2020",
                                          b.RowFields("CalibrationTitle")(0), "Gauge " & q, b.RowFields("CalibrationDate")(0), "2024-02-03", b.RowFields("PlanCode")(0), "P" & q))
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)
            ' Equipment is keyed by its code, so the edit and show pages open with the code as
            ' Key.
            b.Open(UI & "EditEquipmentPage.aspx?Key=" & q)
            b.Click("SaveButton", Changes("Model", "X7"))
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
            b.Click("SaveButton", Changes("ProductCode", p, "ProductName", "Widget " & p))
            ' The picture is stored directly as four bytes, since the product pages here only show
            ' it.
            SiteSql("INSERT INTO [ProductPicture] ([ProductCode], [Picture]) VALUES (@p0, @p1)", p, New Byte() {137, 80, 78, 71})
            b.Open(UI & "ShowProductTablePage.aspx")
            b.Click("ProductSearchButton", Changes("ProductSearchAreaTextBox", p))
            b.Click(b.RowFields("ProductRecordRowViewButton")(0))
            Assert.Contains("ShowProductPage.aspx?Key=" & p, b.Url)
            Assert.Contains("Widget " & p, b.Html)
            ' The show page embeds the stored bytes as a base64 data URI; this text must be
            ' exactly those four bytes encoded.
            Assert.Contains("data:image;base64,iVBORw==", b.Html)
            b.Open(UI & "EditProductPage.aspx?Key=" & p)
            b.Click("SaveButton", Changes("UnitCode", "EA"))
            Assert.Equal("EA", SiteSql("SELECT [UnitCode] FROM [Product] WHERE [ProductCode] = @p0", p))
        End Sub

        <Fact>
        Public Sub CorrectiveActionsAreAddedListedShownAndEdited()
            Dim m As String = Code("A")
            Dim b As New Browser()
            ' Two add pages give the two action types. The first saves without a CAR number, the
            ' second with CARNo m; both subjects contain m.
            b.Open(UI & "AddCorrectiveActionByCustomerPage.aspx")
            Assert.Contains("<option value=""Corrective"">Corrective</option>", b.Html)
            b.Click("SaveButton", Changes("Originator", "Ann", "SubjectOfCAR", m & " cracked", "ResponseRequiredDate", "2024-06-01", "ActionType", "Corrective"))
            b.Open(UI & "AddCorrectiveActionToSupplierPage.aspx")
            Assert.Contains("<option value=""Preventive"">Preventive</option>", b.Html)
            b.Click("SaveButton", Changes("CARNo", m, "Originator", "Bob", "SubjectOfCAR", m & " bent", "ActionType", "Preventive"))
            b.Open(UI & "ShowCorrectiveActionTablePage.aspx")
            ' The search text m matches both actions, and the Preventive filter leaves only the
            ' one added second.
            b.Click("CorrectiveActionSearchButton", Changes("CorrectiveActionSearchAreaTextBox", m, "ActionTypeFilterDropDownList", "Preventive"))
            Assert.Equal("1", TotalItems(b))
            b.Click(b.RowFields("CorrectiveActionRecordRowEditButton")(0))
            Assert.Contains("EditCorrectiveActionPage.aspx?Key=", b.Url)
            ' The key is whatever follows "Key=" in the edit page's address, used later to open
            ' the show page.
            Dim key As String = b.Url.Substring(b.Url.IndexOf("Key=") + 4)
            b.Click("SaveButton", Changes("RootCause", "Wear " & m, "CorrectiveActionFieldValue", "Replace " & m))
            ' Clearing the action type filter brings back both actions that match m.
            b.Click("CorrectiveActionSearchButton", Changes("CorrectiveActionSearchAreaTextBox", m, "ActionTypeFilterDropDownList", ""))
            Assert.Equal("2", TotalItems(b))
            Assert.Contains("<th>Corrective Action</th>", Grid(b))
            Assert.Contains("Replace " & m, Grid(b))
            b.Open(UI & "ShowCorrectiveActionPage.aspx?Key=" & key)
            Assert.Contains("Wear " & m, b.Html)
            Assert.Contains("Replace " & m, b.Html)
        End Sub

        <Fact>
        Public Sub SupplierEditListsSortsAddsSavesAndDeletesItsTaskContactAndAddressRows()
            Dim s As String = Code("S")
            ' The supplier starts with one task, one contact and two addresses, inserted directly
            ' so the edit page's child grids are read from stored rows.
            SiteSql("INSERT INTO [Supplier] ([SupplierCode], [SupplierTitle]) VALUES (@p0, @p0)", s)
            SiteSql("INSERT INTO [SupplierTask] ([SupplierCode], [TaskDescription]) VALUES (@p0, @p1)", s, "Call " & s)
            SiteSql("INSERT INTO [SupplierContact] ([SupplierCode], [ContactName]) VALUES (@p0, @p1)", s, "Zoe " & s)
            For Each title As String In New String() {"Main ", "Depot "}
                SiteSql("INSERT INTO [SupplierAddress] ([SupplierCode], [AddressTitle]) VALUES (@p0, @p1)", s, title & s)
            Next
            Dim b As New Browser()
            b.Open(UI & "EditSupplierPage.aspx?Key=" & s)
            ' Each child grid on the edit page has its own total label, so each count is read
            ' separately.
            Assert.Equal("1", Regex.Match(b.Html, "SupplierTaskTotalItemsLabel"">(\d+)<").Groups(1).Value)
            Assert.Equal("1", Regex.Match(b.Html, "SupplierContactTotalItemsLabel"">(\d+)<").Groups(1).Value)
            Assert.Equal("2", Regex.Match(b.Html, "SupplierAddressTotalItemsLabel"">(\d+)<").Groups(1).Value)
            Assert.Contains("Call " & s, b.Html)
            Assert.Contains("Zoe " & s, b.Html)
            ' The first click on the address title header sorts ascending, putting Depot before
            ' Main; the second click reverses that.
            b.Click("AddressTitleLabelButton")
            Assert.True(b.Html.IndexOf("Depot " & s) < b.Html.IndexOf("Main " & s), "ascending sort")
            b.Click("AddressTitleLabelButton")
            Assert.True(b.Html.IndexOf("Main " & s) < b.Html.IndexOf("Depot " & s), "descending sort")
            ' After the descending sort and these two add-row postbacks, address rows are Main
            ' (0), Depot (1) and the new row (2), and contact rows are Zoe (0) and the new row
            ' (1). So State(0) is Main's and State(2) is the new address's, as the checks below
            ' confirm.
            b.Click("SupplierAddressAddButton")
            b.Click("SupplierContactAddButton")
            Assert.Contains("<option value=""WY"">WY</option>", b.Html)
            b.Click("SaveButton", Changes(b.RowFields("TaskDescription")(0), "Recall " & s, b.RowFields("Position")(0), "Buyer",
                                          b.RowFields("ContactName")(1), "Max " & s, b.RowFields("State")(0), "CA",
                                          b.RowFields("AddressTitle")(2), "Yard " & s, b.RowFields("State")(2), "NY"))
            Assert.Equal("Recall " & s, SiteSql("SELECT [TaskDescription] FROM [SupplierTask] WHERE [SupplierCode] = @p0", s))
            Assert.Equal("Buyer", SiteSql("SELECT [Position] FROM [SupplierContact] WHERE [ContactName] = @p0", "Zoe " & s))
            ' The existing contact plus the added one.
            Assert.Equal(2L, SiteSql("SELECT COUNT(*) FROM [SupplierContact] WHERE [SupplierCode] = @p0", s))
            Assert.Equal("CA", SiteSql("SELECT [State] FROM [SupplierAddress] WHERE [AddressTitle] = @p0", "Main " & s))
            Assert.Equal("NY", SiteSql("SELECT [State] FROM [SupplierAddress] WHERE [AddressTitle] = @p0", "Yard " & s))
            b.Open(UI & "EditSupplierPage.aspx?Key=" & s)
            ' Ticks the first contact row (Zoe) and deletes it. The deletion reaches the database
            ' only with the save that follows, leaving one contact.
            b.Click("SupplierContactDeleteButton", Changes(b.RowFields("SupplierContactRecordRowSelection")(0), "on"))
            b.Click("SaveButton")
            Assert.Equal(1L, SiteSql("SELECT COUNT(*) FROM [SupplierContact] WHERE [SupplierCode] = @p0", s))
        End Sub

        <Fact>
        Public Sub EmployeeIsAddedWithEducationAndExperienceDatesThenEditedAndShown()
            Dim e As String = Code("E")
            Dim b As New Browser()
            b.Open(UI & "AddEmployeePage.aspx")
            Assert.Contains("<option value=""WY"">WY</option>", b.Html)
            ' The add-row postbacks carry the employee fields so they are kept.
            b.Click("EmployeeEducationAddButton", Changes("EmployeeNo", e, "FullName", "Eve " & e, "State", "TX"))
            b.Click("EmployeeExperianceAddButton")
            b.Click("SaveButton", Changes(b.RowFields("Date1")(0), "2010-09-01", b.RowFields("Date2")(0), "2014-06-30", b.RowFields("Education")(0), "BSc " & e,
                                          b.RowFields("Date11")(0), "2015-01-05", b.RowFields("Experiance")(0), "Welder " & e))
            Assert.Equal("TX", SiteSql("SELECT [State] FROM [Employee] WHERE [EmployeeNo] = @p0", e))
            ' On this add page, the experience row's first date is posted under a name ending in
            ' Date11 and is stored in the Date1 column.
            Assert.StartsWith("2015-01-05", SiteSql("SELECT [Date1] FROM [EmployeeExperiance] WHERE [EmployeeNo] = @p0", e).ToString())
            b.Open(UI & "EditEmployeePage.aspx?Key=" & e)
            ' On the edit page the education row's dates come under names ending in Date11 and
            ' Date21. Parsing with the invariant culture and reformatting makes the check
            ' independent of how the field shows the date.
            Assert.Equal("2010-09-01", Date.Parse(b.FormFields()(b.RowFields("Date11")(0)), Globalization.CultureInfo.InvariantCulture).ToString("yyyy-MM-dd"))
            Assert.Equal("2014-06-30", Date.Parse(b.FormFields()(b.RowFields("Date21")(0)), Globalization.CultureInfo.InvariantCulture).ToString("yyyy-MM-dd"))
            ' Emptying the education row's end date must store NULL, not empty text or a default
            ' date.
            b.Click("SaveButton", Changes(b.RowFields("Date21")(0), "", b.RowFields("Date2")(0), "2019-12-31", "State", "OH"))
            Assert.Equal("OH", SiteSql("SELECT [State] FROM [Employee] WHERE [EmployeeNo] = @p0", e))
            Assert.Equal(DBNull.Value, SiteSql("SELECT [Date2] FROM [EmployeeEducation] WHERE [EmployeeNo] = @p0", e))
            b.Open(UI & "ShowEmployeePage.aspx?Key=" & e)
            ' Searches only from the education grid onward, so the 2010 found is in that section.
            Dim education As String = b.Html.Substring(b.Html.IndexOf("EmployeeEducationTableControl"))
            Assert.Matches("<td>[^<]*2010[^<]*</td>", education)
            Assert.Contains("BSc " & e, education)
            Assert.Matches("<td>[^<]*2019[^<]*</td>", b.Html)
        End Sub

        <Fact>
        Public Sub LargeListLinkOpensTheSelectorWhichSearchesPagesAndSelects()
            ' Eleven categories, m A to m K, since Chr(64 + i) gives A for i = 1 and K for i = 11.
            Dim m As String = Code("K")
            For i As Integer = 1 To 11
                SiteSql("INSERT INTO [CustomerTree] ([Category]) VALUES (@p0)", m & " " & Chr(64 + i))
            Next
            Dim b As New Browser()
            b.Open(UI & "AddCustomerPage.aspx")
            ' Takes the link's href and HTML-decodes it, so the &amp; between query parameters
            ' becomes &.
            Dim link As String = Net.WebUtility.HtmlDecode(Regex.Match(b.Html, "id=""CategoryIDFvLlsHyperLink""[^>]*href=""([^""]*)""").Groups(1).Value)
            Assert.Contains("LargeListSelector.aspx?Table=GalveTor.Business.CustomerTreeTable&Field=ID&DisplayField=Category&Target=CategoryID", link)
            b.Open(link)
            ' Ten rows per page: the search for m shows A to J, and K appears only on the next
            ' page.
            b.Click("SearchButtonCtl", Changes("SearchTextBoxTextBoxCtl", m))
            Assert.Contains(m & " J", b.Html)
            Assert.DoesNotContain(m & " K", b.Html)
            b.Click("_NextButton")
            Assert.Contains(m & " K", b.Html)
            ' Clears the search text and narrows by starts-with instead, leaving the single
            ' category m C.
            b.Click("SearchButtonCtl", Changes("SearchTextBoxTextBoxCtl", "", "StartsWithTextBoxCtl", m & " C"))
            ' Each row's select button appears once as a postback reference ending in
            ' $SelectButtonCtl&#39;, so one match means one row.
            Assert.Equal(1, Regex.Matches(b.Html, "\$SelectButtonCtl&#39;").Count)
            b.Click("SelectButtonCtl")
            Dim id As String = SiteSql("SELECT [ID] FROM [CustomerTree] WHERE [Category] = @p0", m & " C").ToString()
            ' Selecting writes script that passes the chosen row's ID and display text to the page
            ' that opened the selector.
            Assert.Contains("updateTarget('" & id & "', '" & m & " C');", b.Html)
        End Sub

    End Class

End Namespace
