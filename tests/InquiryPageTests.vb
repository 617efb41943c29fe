''' <summary>
''' The jobs of the Inquiry page, each driven over HTTP on the served page as a browser would.
''' </summary>
<Collection("Site")>
Public Class InquiryPageTests

    Private ReadOnly site As Site

    Private Shared ReadOnly DatePickers As String() = {"uxFromLastShipmentDate", "uxToLastShipmentDate", "uxFromSgShipmentDate",
        "uxToSgShipmentDate", "uxBgFromSanctionDate", "uxBgToSanctionDate", "uxBgFromExpiryDate", "uxBgToExpiryDate"}

    Public Sub New(ByVal site As Site)
        Me.site = site
    End Sub

    Private Shared Function Title(ByVal page As Browser) As String
        Return Regex.Match(page.Html, "id=""ctl00_CPH_HelpDesk_uxTitle"">([^<]*)<").Groups(1).Value
    End Function

    Private Shared Function Shows(ByVal page As Browser, ByVal id As String) As Boolean
        Return page.Html.Contains("name=""" & Browser.Content & id & """")
    End Function

    <Fact>
    Public Sub OpensForImportsWithTheLetterOfCreditViewAndEmptyDates()
        For Each path In {"Inquiry.aspx?IsImport=1", "Inquiry.aspx"}
            Dim page As New Browser(site, path)
            Assert.Equal("Enquiry", Title(page))
            Assert.Equal("uxLC", page.Value("Product"))
            Assert.True(Shows(page, "uxSearch"))
            Assert.False(Shows(page, "uxSgSearch"))
            Assert.All(DatePickers.Take(2), Sub(picker) Assert.Equal("", page.Value(picker & "$uxDate")))
        Next
    End Sub

    <Fact>
    Public Sub OpensForExportsWithoutTheProductChoice()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=0")
        Assert.Equal("Export Enquiry Letter Of Credit", Title(page))
        Assert.DoesNotContain("type=""radio""", page.Html)
        Assert.True(Shows(page, "uxSearch"))
    End Sub

    <Fact>
    Public Sub ProductButtonsSwitchTheSearchView()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose("uxSG")
        Assert.True(Shows(page, "uxSgSearch"))
        Assert.False(Shows(page, "uxSearch"))
        page.Choose("uxBG")
        Assert.True(Shows(page, "uxBgSearch"))
        Assert.All(DatePickers.Skip(4), Sub(picker) Assert.Equal("", page.Value(picker & "$uxDate")))
        page.Choose("uxLC")
        Assert.True(Shows(page, "uxSearch"))
    End Sub

    <Fact>
    Public Sub TypedDatesStayAcrossPostbacksAndAreSearched()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Type("uxFromLastShipmentDate$uxDate", "2026-02-20")
        page.Type("uxToLastShipmentDate$uxDate", "2026-03-20")
        page.Choose("uxSG")
        page.Choose("uxLC")
        Assert.Equal("2026-02-20", page.Value("uxFromLastShipmentDate$uxDate"))
        Assert.Equal("2026-03-20", page.Value("uxToLastShipmentDate$uxDate"))
        page.Click("uxSearch")
        Assert.Equal({"1002", "1003"}, page.Links("LCInquiryDetails.aspx", "id"))
    End Sub

    <Fact>
    Public Sub SystemIdBoxesTakeDigitsOnly()
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        Assert.Contains("function MaskNumeric(e)", page.Html)
        For Each box In {"uxSystemID", "uxSGSystemId", "uxBgSystemId"}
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
        Dim page As New Browser(site, "Inquiry.aspx?IsImport=1")
        page.Choose(product)

        page.Type(fromPicker & "$uxDate", "2026-03-01")
        page.Click(search)
        Assert.Equal("Select To " & name, page.Alerts().Single().TrimEnd())

        page.Type(fromPicker & "$uxDate", "")
        page.Type(toPicker & "$uxDate", "2026-03-01")
        page.Click(search)
        Assert.Equal("Select From " & name, page.Alerts().Single().TrimEnd())

        page.Type(fromPicker & "$uxDate", "2026-03-02")
        page.Click(search)
        Assert.Equal("To " & name & " should be greater than From " & name, page.Alerts().Single())

        page.Type(fromPicker & "$uxDate", "notadate")
        page.Click(search)
        Assert.Contains("notadate", page.Alerts().Single())
        Assert.Empty(page.Links("LCInquiryDetails.aspx", If(product = "uxLC", "id", product.Substring(2).ToLower() & "id")))
    End Sub

End Class
