' 003_CyveNia: the jobs of its pages, through the running site as a new user would do them.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace CyveNiaTests

    ''' <summary>
    ''' Walks the site's pages with a Browser as a person would: opening URLs, clicking controls by
    ''' name with changed form fields posted, then checking the resulting URL, the rendered HTML
    ''' and, through SiteSql, the stored rows. Each test follows one job end to end, such as adding
    ''' a customer with equipment, mending a refused request, or filtering, paging and exporting the
    ''' customer list. Child-grid rows are filled through the field names RowFields returns, by row
    ''' index, so a row's add button must be clicked before its fields can be set. Values built with
    ''' Code name the records that later steps search, open and count.
    ''' </summary>
    Public Class PageJobsTests

        ''' <summary>
        ''' Pages sit under this path on the running site, so every URL below is built from it.
        ''' </summary>
        Private Const UI As String = "003_CyveNia/src/UI/"

        <Fact>
        Public Sub CustomerIsAddedThenGetsEquipmentAndShowsIt()
            Dim b As New Browser()
            Dim cust As String = Code("C"), eq As String = Code("E")
            b.Open(UI & "ShowCustomerTablePage.aspx")
            b.Click("CustomerNewButton")
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            ' Saving from the add page reached through the list's New button is expected to land
            ' back on that list, which the next assertion checks.
            b.Click("SaveButton", Changes("CustomerCode", cust, "CustomerTitle", "Acme " & cust, "CreditLimit", "1500.35"))
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            b.Click("CustomerSearchButton", Changes("CustomerSearchAreaTextBox", cust))
            Assert.Contains("Acme " & cust, b.Html)

            b.Open(UI & "EditCustomerPage.aspx?Key=" & cust)
            b.Click("EquipmentAddButton")
            ' RowFields gives the posted names of the first equipment row's fields, and Changes
            ' pairs each name with the value typed into it.
            b.Click("SaveButton", Changes(b.RowFields("EquipmentCode")(0), eq, b.RowFields("Description")(0), "Pump " & eq))

            b.Open(UI & "ShowCustomerPage.aspx?Key=" & cust)
            Assert.Contains("Acme " & cust, b.Html)
            ' The angle brackets make the check match the credit limit as a whole cell text, not
            ' as part of a longer number.
            Assert.Contains(">1500.35<", b.Html)
            Assert.Contains("Pump " & eq, b.Html)
        End Sub

        <Fact>
        Public Sub RefusedSaveStoresNothingAndTheCorrectedSaveStoresTheCustomerWithItsRowOnce()
            Dim b As New Browser()
            Dim cust As String = Code("C"), taken As String = Code("E"), eq As String = Code("E")
            ' Stores equipment with this code beforehand, so a row saved with the same code breaks
            ' the table's unique constraint.
            SiteSql("INSERT INTO Equipment (EquipmentCode) VALUES (@p0)", taken)
            b.Open(UI & "ShowCustomerTablePage.aspx")
            b.Click("CustomerNewButton")
            ' The customer fields go out with the add click, so they are already on the page when
            ' the row is filled.
            b.Click("EquipmentAddButton", Changes("CustomerCode", cust, "CustomerTitle", "Acme " & cust))
            b.Click("SaveButton", Changes(b.RowFields("EquipmentCode")(0), taken, b.RowFields("Description")(0), "Pump " & eq))
            Assert.Contains("UNIQUE constraint failed", b.Html)
            Assert.Contains("Acme " & cust, b.Html)
            ' No customer row after the refused save shows that the customer and its equipment row
            ' are stored together or not at all, even though only the row broke the constraint.
            Assert.Equal(0L, SiteSql("SELECT COUNT(*) FROM Customer WHERE CustomerCode = @p0", cust))

            ' Only the row's code is changed; the title and description typed earlier are expected
            ' to survive the refused round trip.
            b.Click("SaveButton", Changes(b.RowFields("EquipmentCode")(0), eq))
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            Assert.Equal(1L, SiteSql("SELECT COUNT(*) FROM Customer WHERE CustomerCode = @p0", cust))
            Assert.Equal(cust, SiteSql("SELECT CustomerCode FROM Equipment WHERE EquipmentCode = @p0", eq))
            ' One row with this description shows the refused attempt left no equipment behind.
            Assert.Equal(1L, SiteSql("SELECT COUNT(*) FROM Equipment WHERE Description = @p0", "Pump " & eq))
        End Sub

        <Fact>
        Public Sub RefusedRequestIsMendedByDeletingTheRowThatRepeatsABreakdownAndTheOtherRowStays()
            Dim b As New Browser()
            Dim title As String = Code("Leak ")
            b.Open(UI & "ShowMaintenanceMandatoryRequestTablePage.aspx")
            b.Click("MaintenanceMandatoryRequestNewButton")
            b.Click("MaintenanceMandatoryRequestBreakdownAddButton")
            ' The second add click also posts the first row's code and explanation, so row 0 holds
            ' ELEC and Fuse before row 1 exists.
            b.Click("MaintenanceMandatoryRequestBreakdownAddButton", Changes(b.RowFields("BreakdownCode")(0), "ELEC", b.RowFields("Explanation")(0), "Fuse"))
            ' Row 1 gets ELEC too, so the request would carry the same breakdown code twice and
            ' the save is refused.
            b.Click("SaveButton", Changes("RequestTitle", title, "TypeCode", "CORR", "Priority", "High", "RequestDate", "7/8/2024",
                                          b.RowFields("BreakdownCode")(1), "ELEC"))
            Assert.Contains("UNIQUE constraint failed", b.Html)
            Assert.Equal(0L, SiteSql("SELECT COUNT(*) FROM MaintenanceMandatoryRequest WHERE RequestTitle = @p0", title))

            ' Ticking row 1's selection box and deleting removes only the repeated ELEC row.
            b.Click("MaintenanceMandatoryRequestBreakdownDeleteButton", Changes(b.RowFields("MaintenanceMandatoryRequestBreakdownRecordRowSelection")(1), "on"))
            Assert.Equal(1, b.RowFields("BreakdownCode").Count)
            ' FormFields maps field names to their current values, so this checks the row that
            ' remains is the Fuse one.
            Assert.Equal("Fuse", b.FormFields()(b.RowFields("Explanation")(0)))
            ' Saving with no further changes must now succeed, since only one ELEC row is left.
            b.Click("SaveButton")
            Assert.Contains("ShowMaintenanceMandatoryRequestTablePage.aspx", b.Url)
            Assert.Equal(1L, SiteSql("SELECT COUNT(*) FROM MaintenanceMandatoryRequest WHERE RequestTitle = @p0", title))
            Assert.Equal("Fuse", SiteSql("SELECT b.Explanation FROM MaintenanceMandatoryRequestBreakdown b JOIN MaintenanceMandatoryRequest r ON r.RequestID = b.RequestID WHERE r.RequestTitle = @p0 AND b.BreakdownCode = 'ELEC'", title))
        End Sub

        <Fact>
        Public Sub EquipmentIsAddedWithARequestThenEditedAndShown()
            Dim b As New Browser()
            Dim eq As String = Code("E")
            b.Open(UI & "ShowEquipmentTablePage.aspx")
            b.Click("EquipmentNewButton")
            Assert.Contains("AddEquipmentPage.aspx", b.Url)
            ' The equipment code is posted with the add click so the new request row is added
            ' while the code is already on the page.
            b.Click("MaintenanceMandatoryRequestAddButton", Changes("EquipmentCode", eq))
            b.Click("SaveButton", Changes("EquipmentCode", eq, "Description", "Drill " & eq, "PurchaseDate", "3/4/2024",
                                          b.RowFields("RequestTitle")(0), "First service " & eq, b.RowFields("TypeCode")(0), "INSP"))
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)

            b.Open(UI & "EditEquipmentPage.aspx?Key=" & eq)
            Assert.Contains("First service " & eq, b.Html)
            b.Click("MaintenanceMandatoryRequestAddButton")
            ' After the add click the test takes the last field named with $RequestTitle as the
            ' newly added row's title field.
            Dim title As String = Regex.Matches(b.Html, "name=""([^""]*\$RequestTitle)""").Cast(Of Match)().Last().Groups(1).Value
            b.Click("SaveButton", Changes("Model", "M7", title, "Second service " & eq))

            b.Open(UI & "ShowEquipmentPage.aspx?Key=" & eq)
            Assert.Contains("Drill " & eq, b.Html)
            Assert.Contains("M7", b.Html)
            Assert.Contains("First service " & eq, b.Html)
            Assert.Contains("Second service " & eq, b.Html)
        End Sub

        <Fact>
        Public Sub RequestIsAddedWithABreakdownThenEditedAndShown()
            Dim b As New Browser()
            Dim title As String = Code("Noise ")
            b.Open(UI & "ShowMaintenanceMandatoryRequestTablePage.aspx")
            b.Click("MaintenanceMandatoryRequestNewButton")
            b.Click("MaintenanceMandatoryRequestBreakdownAddButton")
            b.Click("SaveButton", Changes("RequestTitle", title, "TypeCode", "CORR", "Priority", "High", "RequestDate", "7/8/2024",
                                          b.RowFields("BreakdownCode")(0), "ELEC", b.RowFields("Explanation")(0), "Fuse"))
            Assert.Contains("ShowMaintenanceMandatoryRequestTablePage.aspx", b.Url)

            b.Click("MaintenanceMandatoryRequestSearchButton", Changes("MaintenanceMandatoryRequestSearchAreaTextBox", title))
            b.Click("MaintenanceMandatoryRequestRecordRowEditButton")
            Assert.Contains("EditMaintenanceMandatoryRequestPage.aspx?Key=", b.Url)
            ' Takes everything after "Key=" (four characters) as the request's key, used to open
            ' its show page later.
            Dim key As String = b.Url.Substring(b.Url.IndexOf("Key=") + 4)
            b.Click("MaintenanceMandatoryRequestBreakdownAddButton")
            Dim codes = Regex.Matches(b.Html, "name=""([^""]*\$BreakdownCode)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
            ' The explanation field's name is derived from the code field's name of the same row
            ' by swapping the column name.
            b.Click("SaveButton", Changes(codes.Last(), "MECH", codes.Last().Replace("BreakdownCode", "Explanation"), "Belt"))

            b.Open(UI & "ShowMaintenanceMandatoryRequestPage.aspx?Key=" & key)
            Assert.Contains(title, b.Html)
            ' The show page is expected to display type and breakdown names (Corrective,
            ' Electrical, Mechanical) rather than the stored codes CORR, ELEC and MECH.
            Assert.Contains("Corrective", b.Html)
            Assert.Contains("Electrical", b.Html)
            Assert.Contains("Mechanical", b.Html)
        End Sub

        <Fact>
        Public Sub MenuHeaderAndFooterLeadThroughThePart()
            Dim b As New Browser()
            b.Open(UI & "ShowCustomerTablePage.aspx")
            Assert.Contains("pageHeader", b.Html)
            Assert.Contains("pageFooter", b.Html)
            For Each item As String In New String() {"Customers", "Equipment", "Maintenance Requests", "New Customer", "New Maintenance Request"}
                Assert.Contains(">" & item & "<", b.Html)
            Next
            ' The second menu item is expected to lead to the equipment list, the third to the
            ' requests list.
            b.Click("_Menu2MenuItem")
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)
            b.Click("_Menu3MenuItem")
            Assert.Contains("ShowMaintenanceMandatoryRequestTablePage.aspx", b.Url)
        End Sub

        <Fact>
        Public Sub LookupListsSearchesAndSelectsAValue()
            Dim b As New Browser()
            ' The query names the lookup table, the value field, the field shown to the user and
            ' the target field that receives the chosen value.
            b.Open(UI & "LargeListSelector.aspx?Table=CyveNia.Business.MaintenanceTypeTable&Field=TypeCode&DisplayField=TypeName&Target=TypeCode")
            Assert.Contains("Preventive", b.Html)
            ' A starts-with search for "Ins" must drop Preventive from the list.
            b.Click("SearchButtonCtl", Changes("StartsWithTextBoxCtl", "Ins"))
            Assert.DoesNotContain("Preventive", b.Html)
            b.Click("SelectButtonCtl")
            ' Selecting sends back the chosen value and its display text, INSP and Inspection, to
            ' the caller's update script.
            Assert.Contains("updateTarget('INSP', 'Inspection')", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerListFiltersSortsPagesDeletesAndExports()
            Dim b As New Browser()
            Dim rep As String = Code("R")
            ' Three customers, rep1 to rep3, share one sales representative so the filter below
            ' returns exactly them.
            For i As Integer = 1 To 3
                b.Open(UI & "AddCustomerPage.aspx")
                b.Click("SaveButton", Changes("CustomerCode", rep & i, "CustomerTitle", "T" & i, "SalesRepresantative", rep))
            Next
            b.Open(UI & "ShowCustomerTablePage.aspx")
            b.Click("CustomerSearchButton", Changes("SalesRepresantativeFilterDropDownList", rep))
            ' Each listed row carries one radio button, so counting radios counts rows.
            Assert.Equal(3, Regex.Matches(b.Html, "type=""radio""").Count)
            b.Click("CustomerCodeLabelButton")
            ' Two clicks on the code header are expected to leave the list sorted descending, rep3
            ' first.
            b.Click("CustomerCodeLabelButton")
            Assert.True(b.Html.IndexOf(rep & "3") < b.Html.IndexOf(rep & "1"), "descending sort")
            ' With page size 2 and the order rep3, rep2, rep1, the first page holds two rows and
            ' the next page only rep1.
            b.Click("_PageSizeButton", Changes("_PageSizeTextBox", "2"))
            Assert.Equal(2, Regex.Matches(b.Html, "type=""radio""").Count)
            b.Click("_NextButton")
            Assert.Equal(1, Regex.Matches(b.Html, "type=""radio""").Count)
            ' Deleting the one selected row on the second page removes rep1.
            b.Click("CustomerDeleteButton", Changes("CustomerRecordRowSelection", "on"))
            Assert.DoesNotContain(">" & rep & "1<", b.Html)
            b.Click("CustomerExportButton")
            ' The export is expected as CSV starting with its header row, and it still lists rep2.
            Assert.StartsWith("CustomerCode,", b.Html)
            Assert.Contains(rep & "2", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerWithoutCodeIsNotSaved()
            Dim b As New Browser()
            Dim title As String = Code("NoCode ")
            b.Open(UI & "AddCustomerPage.aspx")
            b.Click("SaveButton", Changes("CustomerTitle", title))
            ' A refused save keeps the user on the add page with the required-field message shown.
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            Assert.Contains("Customer Code is required.", b.Html)
        End Sub

    End Class

End Namespace
