' 003_CyveNia: the jobs of its pages, through the running site as a new user would do them.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace CyveNiaTests

    Public Class PageJobsTests

        Private Const UI As String = "003_CyveNia/src/UI/"

        Private Shared Function Code(ByVal prefix As String) As String
            Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
        End Function

        ''' <summary>The full name of the first row field with this ID (the child rows' fields sit in the repeater).</summary>
        Private Shared Function RowField(ByVal b As Browser, ByVal id As String) As String
            Dim m As Match = Regex.Match(b.Html, "name=""([^""]*\$" & id & ")""")
            Assert.True(m.Success, "no row field " & id)
            Return m.Groups(1).Value
        End Function

        ''' <summary>Clicks a button by its ID (a theme button posts back through its inner link).</summary>
        Private Shared Sub Click(ByVal b As Browser, ByVal id As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing)
            Dim m As Match = Regex.Match(b.Html, "__doPostBack\(&#39;((?:[^&]*\$)?" & Regex.Escape(id) & "(?:\$_Button)?)&#39;")
            b.Click(If(m.Success, m.Groups(1).Value, id), changes, "__upload", New Byte() {})
        End Sub

        Private Shared Function Changes(ByVal ParamArray pairs As String()) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For i As Integer = 0 To pairs.Length - 1 Step 2
                d(pairs(i)) = pairs(i + 1)
            Next
            Return d
        End Function

        <Fact>
        Public Sub CustomerIsAddedThenGetsEquipmentAndShowsIt()
            Dim b As New Browser()
            Dim cust As String = Code("C"), eq As String = Code("E")
            b.Open(UI & "ShowCustomerTablePage.aspx")
            Click(b, "CustomerNewButton")
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            Click(b, "SaveButton", Changes("CustomerCode", cust, "CustomerTitle", "Acme " & cust, "CreditLimit", "1500"))
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            Click(b, "CustomerSearchButton", Changes("CustomerSearchAreaTextBox", cust))
            Assert.Contains("Acme " & cust, b.Html)

            b.Open(UI & "EditCustomerPage.aspx?Key=" & cust)
            Click(b, "EquipmentAddButton")
            Click(b, "SaveButton", Changes(RowField(b, "EquipmentCode"), eq, RowField(b, "Description"), "Pump " & eq))

            b.Open(UI & "ShowCustomerPage.aspx?Key=" & cust)
            Assert.Contains("Acme " & cust, b.Html)
            Assert.Contains("Pump " & eq, b.Html)
        End Sub

        <Fact>
        Public Sub EquipmentIsAddedWithARequestThenEditedAndShown()
            Dim b As New Browser()
            Dim eq As String = Code("E")
            b.Open(UI & "ShowEquipmentTablePage.aspx")
            Click(b, "EquipmentNewButton")
            Assert.Contains("AddEquipmentPage.aspx", b.Url)
            Click(b, "MaintenanceMandatoryRequestAddButton", Changes("EquipmentCode", eq))
            Click(b, "SaveButton", Changes("EquipmentCode", eq, "Description", "Drill " & eq, "PurchaseDate", "3/4/2024",
                                          RowField(b, "RequestTitle"), "First service " & eq, RowField(b, "TypeCode"), "INSP"))
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)

            b.Open(UI & "EditEquipmentPage.aspx?Key=" & eq)
            Assert.Contains("First service " & eq, b.Html)
            Click(b, "MaintenanceMandatoryRequestAddButton")
            Dim title As String = Regex.Matches(b.Html, "name=""([^""]*\$RequestTitle)""").Cast(Of Match)().Last().Groups(1).Value
            Click(b, "SaveButton", Changes("Model", "M7", title, "Second service " & eq))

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
            Click(b, "MaintenanceMandatoryRequestNewButton")
            Click(b, "MaintenanceMandatoryRequestBreakdownAddButton")
            Click(b, "SaveButton", Changes("RequestTitle", title, "TypeCode", "CORR", "Priority", "High", "RequestDate", "7/8/2024",
                                          RowField(b, "BreakdownCode"), "ELEC", RowField(b, "Explanation"), "Fuse"))
            Assert.Contains("ShowMaintenanceMandatoryRequestTablePage.aspx", b.Url)

            Click(b, "MaintenanceMandatoryRequestSearchButton", Changes("MaintenanceMandatoryRequestSearchAreaTextBox", title))
            Click(b, "MaintenanceMandatoryRequestRecordRowEditButton")
            Assert.Contains("EditMaintenanceMandatoryRequestPage.aspx?Key=", b.Url)
            Dim key As String = b.Url.Substring(b.Url.IndexOf("Key=") + 4)
            Click(b, "MaintenanceMandatoryRequestBreakdownAddButton")
            Dim codes = Regex.Matches(b.Html, "name=""([^""]*\$BreakdownCode)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
            Click(b, "SaveButton", Changes(codes.Last(), "MECH", codes.Last().Replace("BreakdownCode", "Explanation"), "Belt"))

            b.Open(UI & "ShowMaintenanceMandatoryRequestPage.aspx?Key=" & key)
            Assert.Contains(title, b.Html)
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
            Click(b, "_Menu2MenuItem")
            Assert.Contains("ShowEquipmentTablePage.aspx", b.Url)
            Click(b, "_Menu3MenuItem")
            Assert.Contains("ShowMaintenanceMandatoryRequestTablePage.aspx", b.Url)
        End Sub

        <Fact>
        Public Sub LookupListsSearchesAndSelectsAValue()
            Dim b As New Browser()
            b.Open(UI & "LargeListSelector.aspx?Table=CyveNia.Business.MaintenanceTypeTable&Field=TypeCode&DisplayField=TypeName&Target=TypeCode")
            Assert.Contains("Preventive", b.Html)
            Click(b, "SearchButtonCtl", Changes("StartsWithTextBoxCtl", "Ins"))
            Assert.DoesNotContain("Preventive", b.Html)
            Click(b, "SenderButton")
            Assert.Contains("updateTarget('INSP', 'Inspection')", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerListFiltersSortsPagesDeletesAndExports()
            Dim b As New Browser()
            Dim rep As String = Code("R")
            For i As Integer = 1 To 3
                b.Open(UI & "AddCustomerPage.aspx")
                Click(b, "SaveButton", Changes("CustomerCode", rep & i, "CustomerTitle", "T" & i, "SalesRepresantative", rep))
            Next
            b.Open(UI & "ShowCustomerTablePage.aspx")
            Click(b, "CustomerSearchButton", Changes("SalesRepresantativeFilterDropDownList", rep))
            Assert.Equal(3, Regex.Matches(b.Html, "type=""radio""").Count)
            Click(b, "CustomerCodeLabelButton")
            Click(b, "CustomerCodeLabelButton")
            Assert.True(b.Html.IndexOf(rep & "3") < b.Html.IndexOf(rep & "1"), "descending sort")
            Click(b, "_PageSizeButton", Changes("_PageSizeTextBox", "2"))
            Assert.Equal(2, Regex.Matches(b.Html, "type=""radio""").Count)
            Click(b, "_NextButton")
            Assert.Equal(1, Regex.Matches(b.Html, "type=""radio""").Count)
            Click(b, "CustomerDeleteButton", Changes("CustomerRecordRowSelection", "on"))
            Assert.DoesNotContain(">" & rep & "1<", b.Html)
            Click(b, "CustomerExportButton")
            Assert.StartsWith("CustomerCode,", b.Html)
            Assert.Contains(rep & "2", b.Html)
        End Sub

        <Fact>
        Public Sub CustomerWithoutCodeIsNotSaved()
            Dim b As New Browser()
            Dim title As String = Code("NoCode ")
            b.Open(UI & "AddCustomerPage.aspx")
            Click(b, "SaveButton", Changes("CustomerTitle", title))
            Assert.Contains("AddCustomerPage.aspx", b.Url)
            Assert.Contains("Customer Code is required.", b.Html)
        End Sub

    End Class

End Namespace
