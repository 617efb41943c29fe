''' <summary>
''' The jobs of the Inquiry page, each driven over HTTP on the served page as a browser would.
''' </summary>
<Collection("Site")>
Public Class InquiryPageTests

    ''' <summary>
    ''' The one shared site for the "Site" collection, so every test reaches the same server. Each
    ''' test still opens its own Browser, so cookies and session never carry from one test to the
    ''' next.
    ''' </summary>
    Private ReadOnly site As Site

    ''' <summary>
    ''' The eight date pickers in page order: the LC pair, then the SG pair, then the BG sanction
    ''' and expiry pairs. Tests use Take(2) for LC and Skip(4) for BG, so this order must be kept.
    ''' </summary>
    Private Shared ReadOnly DatePickers As String() = {"uxFromLastShipmentDate", "uxToLastShipmentDate", "uxFromSgShipmentDate",
        "uxToSgShipmentDate", "uxBgFromSanctionDate", "uxBgToSanctionDate", "uxBgFromExpiryDate", "uxBgToExpiryDate"}

    Public Sub New(ByVal site As Site)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Reads the title label by its rendered client id. If the label is missing, the failed match's
    ''' group is empty, so this returns "".
    ''' </summary>
    Private Shared Function Title(ByVal page As Browser) As String
        Return Regex.Match(page.Html, "id=""ctl00_CPH_HelpDesk_uxTitle"">([^<]*)<").Groups(1).Value
    End Function

    ''' <summary>The query key that tells the history and details pages the product: id, sgid or bgid.</summary>
    Private Shared Function LinkKey(ByVal product As String) As String
        ' Worked: "uxLC" gives "id"; "uxSG" loses "ux", lowercases to "sg" and gives "sgid";
        ' "uxBG" gives "bgid". Any other id also takes this second path.
        Return If(product = "uxLC", "id", product.Substring(2).ToLower() & "id")
    End Function

    ''' <summary>
    ''' A control counts as shown only if its full posted name appears in the markup; a server
    ''' control that is not visible is not rendered at all.
    ''' </summary>
    Private Shared Function Shows(ByVal page As Browser, ByVal id As String) As Boolean
        Return page.Html.Contains("name=""" & Browser.Content & id & """")
    End Function

    <Fact>
    Public Sub OpensForImportsWithTheLetterOfCreditViewAndEmptyDates()
        ' The explicit import address and the bare address must open the same way: a missing
        ' IsImport is treated as import.
        For Each path In {"Inquiry.aspx?IsImport=1", "Inquiry.aspx"}
            Dim page As New Browser(site, path)
            Assert.Equal("Enquiry", Title(page))
            ' The Product value comes from the checked radio button, as Browser reads the rendered
            ' form.
            Assert.Equal("uxLC", page.Value("Product"))
            Assert.True(Shows(page, "uxSearch"))
            Assert.False(Shows(page, "uxSgSearch"))
            ' Only the LC pair is checked, because only the LC view is rendered on opening.
            Assert.All(DatePickers.Take(2), Sub(picker) Assert.Equal("", page.Value(picker & "$uxDate")))
        Next
    End Sub

    <Fact>
    Public Sub OpensForExportsWithoutTheProductChoice()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=0")
        Assert.Equal("Export Enquiry Letter Of Credit", Title(page))
        ' The export page has no product choice, so no radio input is rendered anywhere.
        Assert.DoesNotContain("type=""radio""", page.Html)
        Assert.True(Shows(page, "uxSearch"))
    End Sub

    <Fact>
    Public Sub ProductButtonsSwitchTheSearchView()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        ' Each Choose is a postback, so the assertions that follow check the freshly rendered
        ' page.
        page.Choose("uxSG")
        Assert.True(Shows(page, "uxSgSearch"))
        Assert.False(Shows(page, "uxSearch"))
        page.Choose("uxBG")
        Assert.True(Shows(page, "uxBgSearch"))
        ' Skip(4) leaves the two BG pairs, which must be empty the first time BG is shown.
        Assert.All(DatePickers.Skip(4), Sub(picker) Assert.Equal("", page.Value(picker & "$uxDate")))
        page.Choose("uxLC")
        Assert.True(Shows(page, "uxSearch"))
    End Sub

    <Fact>
    Public Sub TypedDatesStayAcrossPostbacksAndAreSearched()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        ' These values live only in Browser's fields until a postback. Choosing SG and then LC
        ' sends them through two round trips while the LC pickers are hidden.
        page.Type("uxFromLastShipmentDate$uxDate", "2026-02-20")
        page.Type("uxToLastShipmentDate$uxDate", "2026-03-20")
        page.Choose("uxSG")
        page.Choose("uxLC")
        Assert.Equal("2026-02-20", page.Value("uxFromLastShipmentDate$uxDate"))
        Assert.Equal("2026-03-20", page.Value("uxToLastShipmentDate$uxDate"))
        page.Click("uxSearch")
        ' Only import rows whose last shipment date lies in the range, both ends included, are
        ' expected.
        Assert.Equal({"1002", "1003"}, page.Links("LCInquiryDetails.aspx", "id"))
    End Sub

    <Fact>
    Public Sub SystemIdBoxesTakeDigitsOnly()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        Assert.Contains("function MaskNumeric(e)", page.Html)
        For Each box In {"uxSystemID", "uxSGSystemId", "uxBgSystemId"}
            ' The SG and BG boxes are rendered only after their product is chosen. A box that is
            ' missing selects SG for the SG box and BG otherwise.
            If Not Shows(page, box) Then page.Choose(If(box = "uxSGSystemId", "uxSG", "uxBG"))
            Assert.Matches("name=""" & Regex.Escape(Browser.Content & box) & """[^>]*onKeyPress=""return MaskNumeric\(event\);""", page.Html)
        Next
    End Sub

    ''' <summary>Each date range of a search: one end only, the ends reversed, text that is no date.</summary>
    <Theory>
    <InlineData("uxLC", "uxSearch", "uxFromLastShipmentDate", "uxToLastShipmentDate", "Last Shipment Date")>
    <InlineData("uxSG", "uxSgSearch", "uxFromSgShipmentDate", "uxToSgShipmentDate", "Shipment Date")>
    <InlineData("uxBG", "uxBgSearch", "uxBgFromSanctionDate", "uxBgToSanctionDate", "Sanction Date")>
    <InlineData("uxBG", "uxBgSearch", "uxBgFromExpiryDate", "uxBgToExpiryDate", "Expiry Date")>
    Public Sub DateRangesAreCheckedBeforeSearching(ByVal product As String, ByVal search As String, ByVal fromPicker As String, ByVal toPicker As String, ByVal name As String)
        ' The steps build on each other: whatever was typed stays in the posted fields from one
        ' click to the next.
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)

        page.Type(fromPicker & "$uxDate", "2026-03-01")
        page.Click(search)
        ' The two "Select" messages may end in whitespace, so they are trimmed; the order message
        ' is compared exactly.
        Assert.Equal("Select To " & name, page.Alerts().Single().TrimEnd())

        page.Type(fromPicker & "$uxDate", "")
        page.Type(toPicker & "$uxDate", "2026-03-01")
        page.Click(search)
        Assert.Equal("Select From " & name, page.Alerts().Single().TrimEnd())

        ' With the to date still set, this from date lies past it, which reverses the range.
        page.Type(fromPicker & "$uxDate", "2026-03-02")
        page.Click(search)
        Assert.Equal("To " & name & " should be greater than From " & name, page.Alerts().Single())

        page.Type(fromPicker & "$uxDate", "notadate")
        page.Click(search)
        Assert.Contains("notadate", page.Alerts().Single())
        ' A failed date check must not run the search, so no row links appear.
        Assert.Empty(page.Links("LCInquiryDetails.aspx", LinkKey(product)))
    End Sub

    <Fact>
    Public Sub BankGuaranteeChecksBothPairsAreCompleteBeforeTheirOrder()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose("uxBG")
        page.Type("uxBgFromSanctionDate$uxDate", "2026-03-01")
        page.Type("uxBgFromExpiryDate$uxDate", "2027-03-01")
        page.Click("uxBgSearch")
        Assert.Equal("Select To Sanction Date", page.Alerts().Single().TrimEnd())

        ' This to date comes before its from date. The alert still asks for the missing expiry
        ' end, so both pairs' completeness is checked before either pair's order.
        page.Type("uxBgToSanctionDate$uxDate", "2026-01-01")
        page.Click("uxBgSearch")
        Assert.Equal("Select To Expiry Date", page.Alerts().Single().TrimEnd())

        page.Type("uxBgToExpiryDate$uxDate", "2027-01-01")
        page.Click("uxBgSearch")
        Assert.Equal("To Sanction Date should be greater than From Sanction Date", page.Alerts().Single())
    End Sub

    <Theory>
    <InlineData("uxLC", "uxSearch", "uxBeneficiary", "ORION", "uxLCInquiryGrid", "1001")>
    <InlineData("uxSG", "uxSgSearch", "uxSgShipperName", "andaman", "uxGridSgInquiry", "3007")>
    <InlineData("uxBG", "uxBgSearch", "uxBgNo", "bg/2026/004", "uxBgInquiryGrid", "4004")>
    Public Sub SearchShowsTheMatchingRowsOrSaysThereAreNone(ByVal product As String, ByVal search As String, ByVal filter As String, ByVal text As String, ByVal grid As String, ByVal systemId As String)
        ' The filters are matched ignoring case, and the name and number boxes match part of a
        ' value. So lower-case "andaman" still finds SG row 3007.
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)
        page.Type(filter, text)
        page.Click(search)
        Assert.Empty(page.Alerts())
        Assert.Equal({systemId}, page.Links("LCInquiryDetails.aspx", LinkKey(product)))

        ' Prefixing "no such " gives text that no row contains. The page must then alert and
        ' render no grid.
        page.Type(filter, "no such " & text)
        page.Click(search)
        Assert.Equal("Record does not exists.", page.Alerts().Single())
        Assert.DoesNotContain("id=""ctl00_CPH_HelpDesk_" & grid & """", page.Html)
    End Sub

    <Fact>
    Public Sub LetterOfCreditSearchFollowsImportOrExportInTheAddress()
        For Each path In {"Inquiry.aspx?IsImport=1", "Inquiry.aspx"}
            Dim importPage As New Browser(site, path)
            importPage.Click("uxSearch")
            ' With no filters, import shows its first ten rows, ids 1001 to 1010; Range(1001, 10)
            ' ends at 1010.
            Assert.Equal(Enumerable.Range(1001, 10).Select(Function(id) id.ToString()), importPage.Links("LCInquiryDetails.aspx", "id"))
        Next
        Dim exportPage As New Browser(site, "Inquiry.aspx?IsImport=0")
        exportPage.Click("uxSearch")
        Assert.Equal({"2001", "2002", "2003"}, exportPage.Links("LCInquiryDetails.aspx", "id"))
    End Sub

    <Theory>
    <InlineData("uxLC", "uxSearch", "uxCancel", "uxSystemID uxReferenceNo uxBeneficiary uxCurrencyCode", "uxFromLastShipmentDate uxToLastShipmentDate")>
    <InlineData("uxSG", "uxSgSearch", "uxSgClear", "uxSGSystemId uxSgApplicantName uxSgShipperName uxSgShipperCompName uxSgVoyageFlightNo uxSgCurrencyCode", "uxFromSgShipmentDate uxToSgShipmentDate")>
    <InlineData("uxBG", "uxBgSearch", "UxBgClear", "uxBgSystemId uxBgApplicantName uxBgBeneficiary uxBgNo uxBgPurpose uxBgCurrencyCode", "uxBgFromSanctionDate uxBgToSanctionDate uxBgFromExpiryDate uxBgToExpiryDate")>
    Public Sub ClearEmptiesTheFiltersAndKeepsTheResults(ByVal product As String, ByVal search As String, ByVal clear As String, ByVal filters As String, ByVal pickers As String)
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)
        page.Click(search)
        ' The results are collected from the history links, which every row also carries.
        Dim results As List(Of String) = page.Links("LCInquiryHistory.aspx", LinkKey(product))
        ' Builds the list of boxes: the text filters, plus each picker's inner box, such as
        ' "uxFromLastShipmentDate$uxDate".
        Dim boxes = filters.Split(" "c).Concat(pickers.Split(" "c).Select(Function(picker) picker & "$uxDate")).ToList()
        boxes.ForEach(Sub(box) page.Type(box, "1"))
        page.Click(clear)
        Assert.All(boxes, Sub(box) Assert.Equal("", page.Value(box)))
        ' Without this check, two empty lists would compare equal and the test would pass
        ' trivially.
        Assert.NotEmpty(results)
        ' Clear does not search again, so the grid keeps its rows, and the product choice stays as
        ' it was.
        Assert.Equal(results, page.Links("LCInquiryHistory.aspx", LinkKey(product)))
        Assert.Equal(product, page.Value("Product"))
        ' Searching again with the cleared filters returns the same rows, which shows the first
        ' search was unfiltered.
        page.Click(search)
        Assert.Equal(results, page.Links("LCInquiryHistory.aspx", LinkKey(product)))
    End Sub

    <Theory>
    <InlineData("uxLC", "uxSearch", "uxLCInquiryGrid", "1011 1012")>
    <InlineData("uxSG", "uxSgSearch", "uxGridSgInquiry", "3011")>
    <InlineData("uxBG", "uxBgSearch", "uxBgInquiryGrid", "4011")>
    Public Sub PageNumbersShowTheRowsPastTheTenth(ByVal product As String, ByVal search As String, ByVal grid As String, ByVal rest As String)
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)
        page.Click(search)
        Assert.Equal(10, page.Links("LCInquiryDetails.aspx", LinkKey(product)).Count)
        ' Each grid shows ten rows per page. Page posts the pager event "Page$2", so the second
        ' page holds the rest, such as LC's 1011 and 1012.
        page.Page(grid, 2)
        Assert.Equal(rest.Split(" "c), page.Links("LCInquiryDetails.aspx", LinkKey(product)))
    End Sub

    <Theory>
    <InlineData("uxLC", "uxSearch", 1001)>
    <InlineData("uxSG", "uxSgSearch", 3001)>
    <InlineData("uxBG", "uxBgSearch", 4001)>
    Public Sub RowButtonsPostToHistoryAndDetailsOfTheirRow(ByVal product As String, ByVal search As String, ByVal first As Integer)
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)
        page.Click(search)
        ' A row is a table row whose first cell begins with an image input. Singleline lets .*?
        ' cross lines up to that row's closing tag.
        Dim rows = Regex.Matches(page.Html, "<tr>\s*<td[^>]*>\s*<input type=""image"".*?</tr>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(row) row.Value).ToList()
        Assert.Equal(10, rows.Count)
        For index = 0 To rows.Count - 1
            ' Rows are expected in consecutive id order from first. For example, LC at index 3
            ' gives 1004.
            Dim systemId As String = (first + index).ToString()
            Assert.Contains("<td align=""center"">" & systemId & "</td>", rows(index))
            ' The quotes around each URL appear encoded as &quot; in the markup, so they are
            ' matched in that form.
            Assert.Contains("&quot;LCInquiryHistory.aspx?" & LinkKey(product) & "=" & systemId & "&quot;", rows(index))
            Assert.Contains("&quot;LCInquiryDetails.aspx?" & LinkKey(product) & "=" & systemId & "&quot;", rows(index))
        Next
    End Sub

End Class
