''' <summary>
''' The jobs of LCInquiryDetails.aspx, through the site as the host serves it, one fresh session a test.
''' Data: stubs/WsHelpDesk.xml.
''' </summary>
Public Class LCInquiryDetailsTests
    Implements IClassFixture(Of SiteFixture)

    ''' <summary>
    ''' Starts a fresh session. The cookie container keeps the session cookie for every later call
    ''' on this client, and turning off auto-redirect lets PostBack see the 302 itself. For example,
    ''' SignIn("1001", "1") requests Inquiry.aspx?account=1001&amp;IsImport=1; with no arguments it
    ''' requests Inquiry.aspx? and selects no account.
    ''' </summary>
    Private Shared Function SignIn(Optional ByVal account As String = Nothing, Optional ByVal isImport As String = Nothing) As HttpClient
        Dim handler As New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False}
        Dim client As New HttpClient(handler) With {.BaseAddress = New Uri(SiteFixture.BaseUrl)}
        Dim query As String = "Inquiry.aspx?"
        If account IsNot Nothing Then query &= "account=" & account & "&"
        If isImport IsNot Nothing Then query &= "IsImport=" & isImport
        client.GetStringAsync(query).Wait()
        Return client
    End Function

    Private Shared Function GetPage(ByVal client As HttpClient, ByVal query As String) As String
        ' GetStringAsync throws on a non-success status, so an error page fails the test here.
        Return client.GetStringAsync("LCInquiryDetails.aspx?" & query).Result
    End Function

    ''' <summary>The text of the label with this id, or Nothing when the page doesn't show it.</summary>
    Private Shared Function Label(ByVal page As String, ByVal id As String) As String
        ' Matches only a span whose sole attribute is the id, as an unstyled Label renders. The
        ' lazy group stops at the first closing span. A label in an inactive view finds no match
        ' and gives Nothing rather than an empty string.
        Dim found As Match = Regex.Match(page, "<span id=""" & id & """>(.*?)</span>")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    ''' <summary>Asserts label texts given as id, text, id, text, ...</summary>
    Private Shared Sub AssertLabels(ByVal page As String, ByVal ParamArray idsAndTexts As String())
        ' Steps through the id and text pairs two at a time; an odd count would index past the end
        ' at the last id.
        For i As Integer = 0 To idsAndTexts.Length - 1 Step 2
            Assert.Equal(idsAndTexts(i + 1), Label(page, idsAndTexts(i)))
        Next
    End Sub

    <Fact>
    Public Sub LetterOfCredit_ShowsTheRowWithDatesAsDayMonthYear()
        Dim page As String = GetPage(SignIn("1001"), "id=LC-1001")
        Assert.Contains("System ID :", page)
        Assert.Contains("Reference No. :", page)
        Assert.Contains("Application Info", page)
        AssertLabels(page, "uxTitle", "Letter OF Credit Inquiry Details", "uxSystemId", "LC-1001",
                     "uxreferenceNO", "IMP/LC/2026/0141", "uxApplicantName", "Harbour Textiles Ltd",
                     "uxApplicantAddress", "12 Quay Road, Port Elm", "uxIssueDate", "05 Mar 2026",
                     "uxExpiryDate", "30 Sep 2026", "uxPlaceOfExpiry", "Port Elm")
        ' A valid LC row adds no alert script.
        Assert.DoesNotContain("alert(", page)
    End Sub

    <Fact>
    Public Sub ShippingGuarantee_ShowsTheRowWithGoodsAmountRoundedAwayFromZero()
        Dim page As String = GetPage(SignIn("1001"), "sgid=SG-2001")
        AssertLabels(page, "uxTitle", "Shipping Guarantee Inquiry Details", "uxSgSystemID", "SG-2001",
                     "uxShipperName", "Eastline Exports", "uxShippingCompanyName", "Meridian Shipping",
                     "uxShipmentDate", "2026-03-18", "uxVoyageFlightNo", "MV-447", "uxGoodsAmount", "7.13",
                     "uxGoodsCurrency", "USD", "uxSgApplicantName", "Harbour Textiles Ltd",
                     "uxSgApplicantAddress", "12 Quay Road, Port Elm")
    End Sub

    <Fact>
    Public Sub BankGuarantee_ShowsTheRowWithAmountRoundedAndDatesAsReturned()
        Dim page As String = GetPage(SignIn("1001"), "bgid=BG-3001")
        AssertLabels(page, "uxTitle", "Bank Guarantee Inquiry Details", "uxBgSystemId", "BG-3001",
                     "uxBgPurpose", "Performance bond", "uxBGNo", "BG/2026/0092", "uxBgGuranteeAmount", "12.35",
                     "uxBgCurrencyCode", "EUR", "uxBgSanctionDate", "2026-02-02", "uxBgExpiryDate", "2027-02-28",
                     "uxBgApplicantName", "Harbour Textiles Ltd", "uxBgApplicantAddress", "12 Quay Road, Port Elm",
                     "uxBgBeneficiary", "Port Elm Authority")
    End Sub

    ''' <summary>Posts the page back with its Back button and returns where it redirects.</summary>
    Private Shared Function PostBack(ByVal client As HttpClient) As String
        Dim page As String = GetPage(client, "id=LC-1001")
        Dim form As New Dictionary(Of String, String) From {{"uxBack", "Back"}}
        For Each field As String In {"__VIEWSTATE", "__EVENTVALIDATION"}
            ' Both hidden fields are sent back exactly as rendered; without __EVENTVALIDATION the
            ' framework would reject the posted uxBack value.
            form(field) = WebUtility.HtmlDecode(Regex.Match(page, "id=""" & field & """ value=""([^""]*)""").Groups(1).Value)
        Next
        ' Posting uxBack=Back is what the page reads as a click on the Back button.
        Dim response As HttpResponseMessage = client.PostAsync("LCInquiryDetails.aspx?id=LC-1001", New FormUrlEncodedContent(form)).Result
        ' Found is 302. Auto-redirect is off, so the Location header is read without being
        ' followed.
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Return response.Headers.Location.OriginalString
    End Function

    <Fact>
    Public Sub Back_RedirectsToTheInquiryListWithTheStoredIsImport()
        ' Two sessions on the same page: with IsImport 1 stored, the redirect keeps it; without
        ' it, the query is dropped entirely.
        Assert.EndsWith("Inquiry.aspx?IsImport=1", PostBack(SignIn("1001", "1")))
        Assert.EndsWith("Inquiry.aspx", PostBack(SignIn("1001")))
    End Sub

    <Fact>
    Public Sub SameId_ShowsTheRowOfTheSelectedAccountOnly()
        ' Account 2002 has its own LC-1001 row, so the id alone does not pick the row. With no
        ' account selected (0), the LC view still shows, but every label is empty.
        AssertLabels(GetPage(SignIn("2002"), "id=LC-1001"), "uxSystemId", "LC-1001",
                     "uxreferenceNO", "EXP/LC/2026/0007", "uxIssueDate", "20 Jan 2026")
        AssertLabels(GetPage(SignIn(), "id=LC-1001"), "uxSystemId", "", "uxreferenceNO", "", "uxIssueDate", "")
    End Sub

    <Fact>
    Public Sub SeveralKeys_TheLastLoadDecidesTitleAndView()
        Dim client As HttpClient = SignIn("1001")
        Dim page As String = GetPage(client, "id=LC-1001&sgid=SG-2001")
        ' With both LC and SG ids given, SG wins and the LC label is not rendered at all.
        AssertLabels(page, "uxTitle", "Shipping Guarantee Inquiry Details", "uxSgSystemID", "SG-2001", "uxSystemId", Nothing)
        ' Query order does not decide the result: bgid comes first here, yet BG still wins and the
        ' SG label is absent.
        page = GetPage(client, "bgid=BG-3001&sgid=SG-2001&id=LC-1001")
        AssertLabels(page, "uxTitle", "Bank Guarantee Inquiry Details", "uxBgSystemId", "BG-3001", "uxSgSystemID", Nothing)
    End Sub

    <Fact>
    Public Sub LetterOfCreditDates_AnEmptyOneIsSkippedAndOneThatIsNoDateAlerts()
        Dim client As HttpClient = SignIn("1001")
        Dim page As String = GetPage(client, "id=LC-1002")
        ' An empty expiry date leaves its label empty and raises no alert.
        AssertLabels(page, "uxIssueDate", "14 Apr 2026", "uxExpiryDate", "")
        Assert.DoesNotContain("alert(", page)
        page = GetPage(client, "id=LC-1003")
        AssertLabels(page, "uxSystemId", "LC-1003", "uxIssueDate", "")
        ' An issue date that is not a date leaves its label empty and adds an alert with a
        ' non-empty message, while the other labels still show.
        Assert.Matches("alert\(""[^""]+""\);", page)
    End Sub
End Class
