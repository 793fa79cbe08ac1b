' The pieces that every part's pages share: the pager's page-size check and the menus' highlighted item.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace SharedTests

    Public Class PagerAndMenuTests

        Private Shared Function Shown(ByVal b As Browser, ByVal id As String) As String
            ' Takes the text from the end of the tag that holds the id up to the next "<". For
            ' example, `_TotalPagesLabel">3<` gives "3". It gives "" when nothing matches.
            Return Regex.Match(b.Html, id & """[^>]*>([^<]*)<").Groups(1).Value
        End Function

        <Fact>
        Public Sub ABadPageSizeShowsItsMessageAndKeepsThePageAsItWas()
            ' All three orders use the code as their customer title, so the search shows exactly
            ' these three.
            Dim m As String = Code("S")
            For i As Integer = 1 To 3
                SiteSql("INSERT INTO [SalesOrders] ([OrderNo], [CustomerTitle]) VALUES (@p0, @p1)", m & "-" & i, m)
            Next
            Dim b As New Browser()
            b.Open("004_GalveTor/src/UI/ShowSalesOrdersTablePage.aspx")
            b.Click("SalesOrdersSearchButton", Changes("SalesOrdersSearchAreaTextBox", m))
            ' A size of 0 and an empty size are each refused with their own message.
            b.Click("_PageSizeButton", Changes("_PageSizeTextBox", "0"))
            Assert.Contains("The page size must be a whole number of at least 1.", b.Html)
            b.Click("_PageSizeButton", Changes("_PageSizeTextBox", ""))
            Assert.Contains("Enter a page size.", b.Html)
            ' After the refusals, the box still holds 10, and the totals still show 3 items on 1
            ' page.
            Assert.Equal("10", b.FormFields()(b.FieldName("_PageSizeTextBox")))
            Assert.Equal("1", Shown(b, "_TotalPagesLabel"))
            Assert.Equal("3", Shown(b, "_TotalItemsLabel"))
            b.Click("_PageSizeButton", Changes("_PageSizeTextBox", "2"))
            Assert.DoesNotContain("page size", b.Html)
            ' 3 items at 2 per page make 2 pages.
            Assert.Equal("2", Shown(b, "_TotalPagesLabel"))
        End Sub

        <Fact>
        Public Sub TheMenuItemOfThePageShownStandsHighlightedAndTheOthersPlain()
            Dim b As New Browser()
            b.Open("003_CyveNia/src/UI/ShowEquipmentTablePage.aspx")
            Assert.Equal("Equipment", Shown(b, "menuItemHighlighted"))
            Assert.Equal(1, Regex.Matches(b.Html, "menuItemHighlighted").Count)
            ' Besides the one highlighted item, four items carry the plain menuItem class.
            Assert.Equal(4, Regex.Matches(b.Html, "class=""menuItem""").Count)
            b.Click("_Menu1MenuItem")
            Assert.Contains("ShowCustomerTablePage.aspx", b.Url)
            Assert.Equal("Customers", Shown(b, "menuItemHighlighted"))
            Assert.Equal(1, Regex.Matches(b.Html, "menuItemHighlighted").Count)
        End Sub

    End Class

End Namespace
