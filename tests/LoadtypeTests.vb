''' <summary>
''' Drives the investigation selection grid through partial-page postbacks, either picking a type in
''' the radio list or clicking Search with the list left at All, then reads row codes, icons and
''' hidden values out of the returned markup through the Site helpers. Each test starts from a
''' freshly loaded page, except where the after argument chains a second postback onto the hidden
''' fields returned by the first.
''' </summary>
Public Class LoadtypeTests
    <Fact>
    Public Sub PickingATypeListsTheRowsOfThatTypeThatMatchTheSearchText()
        Assert.Equal({"LAB001", "LAB003"}, ListedCodes(PickType(1, "1", "blood")))
    End Sub

    <Fact>
    Public Sub SearchWithAllListsTheMatchingRowsOfEveryTypeIgnoringCase()
        ' Upper-case text must still match, and TMP001 comes from a type other than LAB's.
        Assert.Equal({"LAB001", "LAB003", "TMP001"}, ListedCodes(Search("BLOOD")))
    End Sub

    <Fact>
    Public Sub AnEmptySearchKeepsEveryRowOfThePickedTypeTakenByValueNotIndex()
        ' Treatment is the fourth item (index 3) but has the value "4"; Investigative has "3".
        Assert.Equal({"TRT001", "TRT002"}, ListedCodes(PickType(3, "4", "")))
    End Sub

    <Fact>
    Public Sub PickingATypeAfterASearchThatListedEveryRowRefiltersTheGrid()
        ' The second postback carries the grid's view state, more than nginx keeps in memory.
        Assert.Equal({"RAD001", "RAD002", "RAD003"}, ListedCodes(PickType(2, "2", "", after:=Search(""))))
    End Sub

    <Fact>
    Public Sub ASearchThatMatchesNothingShowsTheHeaderWithNoRows()
        Dim grid As String = Search("no such investigation")

        Assert.Empty(ListedCodes(grid))
        ' The header row must still render even when no data rows come back.
        Assert.Contains(">Description</th>", grid)
    End Sub

    <Fact>
    Public Sub AQuoteInTheSearchTextIsMatchedLiterally()
        Assert.Equal({"LAB004"}, ListedCodes(Search("gram's")))
    End Sub

    <Fact>
    Public Sub RowsShowTheIconAndTitleOfInsuranceSchemeOrTemplate()
        Dim grid As String = Search("")

        ' These are regex matches, so \s+ allows any whitespace between the src and title
        ' attributes.
        Assert.Matches("src='../Img/Umbrella.png'\s+title=""Under Insurance""", RowOf(grid, "LAB001"))
        Assert.Matches("src='../Img/Scheme.png'\s+title=""Under Scheme""", RowOf(grid, "LAB003"))
        ' RAD002 still carries the Under Scheme title, but with the NoImage16 icon.
        Assert.Matches("src='../Img/NoImage16.png'\s+title=""Under Scheme""", RowOf(grid, "RAD002"))
        Assert.Matches("src='../Img/Template.png'\s+title=""""", RowOf(grid, "TMP001"))
    End Sub

    <Fact>
    Public Sub TheApprovalIconShowsOnlyWhenApprovalIsRequiredUnderInsurance()
        Dim grid As String = Search("")

        Assert.Contains("../Img/ApprovalReq.png", RowOf(grid, "RAD001"))
        Assert.DoesNotContain("../Img/ApprovalReq.png", RowOf(grid, "RAD003"))
        Assert.DoesNotContain("../Img/ApprovalReq.png", RowOf(grid, "LAB002"))
    End Sub

    <Fact>
    Public Sub RowValuesCarryTheActiveSchemeTheTaxWithCessAndTheRateInTwoDecimals()
        Dim grid As String = Search("")

        Assert.Equal("I", HiddenValue(RowOf(grid, "LAB001"), "txtScheme"))
        Assert.Equal("N", HiddenValue(RowOf(grid, "RAD001"), "txtScheme"))
        ' The hidden tax value keeps its own short formatting, while the rate cells below are
        ' padded to two decimals.
        Assert.Equal("85.5", HiddenValue(RowOf(grid, "RAD001"), "hdnTaxAmount"))
        Assert.Contains(">450.00</td>", RowOf(grid, "RAD001"))
        Assert.Contains(">800.50</td>", RowOf(grid, "LAB002"))
    End Sub
End Class
