Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Runs against the page as start.sh serves it (test.sh starts it), over HTTP on loopback.
Public Class TVAadharReaderTests
    Private Shared ReadOnly PageUrl As String =
        "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/TV/TVAadharReader.aspx"

    ' A new session signed in through the TV sign-in, and the page it was sent back to.
    Private Shared Async Function SignIn() As Task(Of (Client As HttpClient, Page As String))
        Dim client As New HttpClient()
        ' The client follows redirects and keeps cookies by default, so this GET lands on the TV
        ' sign-in page. RequestUri then holds that final address, with ReturnUrl already in its
        ' query, and the session cookie is kept for the later calls.
        Dim signInPage As HttpResponseMessage = Await client.GetAsync(PageUrl)
        Dim form As New FormUrlEncodedContent(New Dictionary(Of String, String) From {{"UserName", "operator"}})
        ' Posting to the same address keeps ReturnUrl. The sign-in redirect back to the reader is
        ' followed, so the returned HTML is the signed-in reader page that PostScan reads the view
        ' state from.
        Dim page As HttpResponseMessage = Await client.PostAsync(signInPage.RequestMessage.RequestUri, form)
        Return (client, Await page.Content.ReadAsStringAsync())
    End Function

    ' Posts a scan as the page's script does: every "<" as "@" in hdnData, then btnRead.
    Private Shared Async Function PostScan(scan As String) As Task(Of String)
        ' Every scan signs in afresh, so no session state from an earlier scan can leak into this
        ' one.
        Dim signedIn = Await SignIn()
        ' __EVENTTARGET names btnRead as the control raising the postback. The view state is
        ' copied from the signed-in page as a browser would send it; if the pattern finds nothing,
        ' Groups(1).Value is an empty string.
        Dim fields As New Dictionary(Of String, String) From {
            {"__EVENTTARGET", "btnRead"}, {"__EVENTARGUMENT", ""}, {"hdnData", scan.Replace("<", "@")},
            {"__VIEWSTATE", Regex.Match(signedIn.Page, "id=""__VIEWSTATE"" value=""([^""]*)""").Groups(1).Value}}
        Dim response As HttpResponseMessage = Await signedIn.Client.PostAsync(PageUrl, New FormUrlEncodedContent(fields))
        Return Await response.Content.ReadAsStringAsync()
    End Function

    Private Shared Function Label(page As String, id As String) As String
        ' The id goes into the pattern unescaped, which works for these plain ids. Text containing
        ' "<" would not match, and an empty label matches with an empty value.
        Dim found As Match = Regex.Match(page, "<label id=""" & id & """>([^<]*)</label>")
        ' Failing here reports which label is absent rather than a confusing value mismatch later.
        Assert.True(found.Success, id & " is not on the page")
        Return found.Groups(1).Value
    End Function

    <Fact>
    Public Async Function OpeningThePageWithoutSignIn_IsSentToTheSignIn() As Task
        ' Turning off redirects lets the test see the 302 itself instead of the sign-in page.
        Dim client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})
        Dim response As HttpResponseMessage = Await client.GetAsync(PageUrl)
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        ' HttpUtility.UrlEncode writes lower-case escapes, so "/" appears as %2f, and RawUrl has
        ' no host.
        Assert.Equal("/TV/TVLogin.aspx?ReturnUrl=%2fTV%2fTVAadharReader.aspx", response.Headers.Location.OriginalString)
    End Function

    <Fact>
    Public Async Function AfterSigningIn_TheReaderShows() As Task
        Dim page As String = (Await SignIn()).Page
        Assert.Contains("<div id=""QRMessageDiv"">Ready for Scanning....</div>", page)
        Assert.DoesNotContain("id=""VerifyDataDiv""", page)
    End Function

    <Fact>
    Public Async Function QdaScan_ShowsEachLabel() As Task
        ' The seven comma parts of "a" are expected in house, landmark, location, sub-district,
        ' district, state and pin-code order. The date 01-02-1990 is expected back with slashes,
        ' and "F" as Female.
        Dim page As String = Await PostScan("<?xml version=""1.0"" encoding=""UTF-8""?><QDA u=""xxxxxxxx1234"" n=""Asha Rao"" g=""F"" " &
                                            "a=""12,Main Road,Ward 3,Kothrud,Pune,Maharashtra,411038"" d=""01-02-1990""/>")
        Assert.DoesNotContain("id=""ReaderDiv""", page)
        Assert.Equal("xxxxxxxx1234", Label(page, "lblUID"))
        Assert.Equal("Asha Rao", Label(page, "lblName"))
        Assert.Equal("Female", Label(page, "lblGender"))
        Assert.Equal("12", Label(page, "lblHouse"))
        Assert.Equal("Main Road", Label(page, "lblLM"))
        Assert.Equal("Ward 3", Label(page, "lblLOC"))
        Assert.Equal("Kothrud", Label(page, "lblSubDistrict"))
        Assert.Equal("Pune", Label(page, "lblDistrict"))
        Assert.Equal("Maharashtra", Label(page, "lblState"))
        Assert.Equal("411038", Label(page, "lblPC"))
        Assert.Equal("01/02/1990", Label(page, "lblDOB"))

        ' With only three address parts, the third, Pune, is expected in lblLOC and the pin code
        ' label stays empty.
        page = Await PostScan("<QDA u=""xxxxxxxx1234"" n=""Asha Rao"" g=""F"" a=""12,Main Road,Pune"" d=""01-02-1990""/>")
        Assert.Equal("Pune", Label(page, "lblLOC"))
        Assert.Equal("", Label(page, "lblPC"))
    End Function

    <Fact>
    Public Async Function PrintLetterBarcodeDataScan_ShowsItsFifteenAttributes() As Task
        ' Each attribute is expected on its own label. A dob already written with slashes is
        ' expected unchanged.
        Dim page As String = Await PostScan("<?xml version=""1.0"" encoding=""UTF-8""?><PrintLetterBarcodeData uid=""xxxxxxxx5678"" " &
            "name=""Ravi Kumar"" gender=""M"" yob=""1985"" gname=""Mohan Kumar"" house=""7"" street=""Temple Street"" lm=""Near School"" " &
            "loc=""Gandhi Nagar"" vtc=""Tumkur"" subdist=""Tumkur Taluk"" dist=""Tumkur"" state=""Karnataka"" pc=""572101"" dob=""15/08/1985""/>")
        Dim expected As New Dictionary(Of String, String) From {
            {"lblUID", "xxxxxxxx5678"}, {"lblName", "Ravi Kumar"}, {"lblGender", "Male"}, {"lblYOB", "1985"},
            {"lblGName", "Mohan Kumar"}, {"lblHouse", "7"}, {"lblStreet", "Temple Street"}, {"lblLM", "Near School"},
            {"lblLOC", "Gandhi Nagar"}, {"lblVTC", "Tumkur"}, {"lblSubDistrict", "Tumkur Taluk"}, {"lblDistrict", "Tumkur"},
            {"lblState", "Karnataka"}, {"lblPC", "572101"}, {"lblDOB", "15/08/1985"}}
        For Each pair In expected
            Assert.Equal(pair.Value, Label(page, pair.Key))
        Next
    End Function

    <Fact>
    Public Async Function GenderCodes_ShowAsWords() As Task
        Dim expected As New Dictionary(Of String, String) From {
            {"M", "Male"}, {"F", "Female"}, {"T", "Transgender"}, {"X", "Others"}}
        For Each pair In expected
            ' A seven-part address and an empty date keep the other labels filled, so only the
            ' gender code varies between posts.
            Dim page As String = Await PostScan("<QDA u=""1"" n=""N"" g=""" & pair.Key & """ a=""1,2,3,4,5,6,7"" d=""""/>")
            Assert.Equal(pair.Value, Label(page, "lblGender"))
        Next
    End Function

    <Fact>
    Public Async Function ScanRules_TextBeforeTheDeclarationIsCutOff_AnotherRootStaysOnTheReader() As Task
        ' Text before the XML declaration is expected to be cut off so the QDA scan still reads.
        Dim page As String = Await PostScan("]]Q<?xml version=""1.0""?><QDA u=""xxxxxxxx9012"" n=""N"" g=""M"" a=""1,2,3,4,5,6,7"" d=""""/>")
        Assert.Equal("xxxxxxxx9012", Label(page, "lblUID"))

        ' A root other than QDA or PrintLetterBarcodeData is expected to leave the reader showing,
        ' with no verify section.
        page = Await PostScan("<?xml version=""1.0""?><Card uid=""xxxxxxxx9012"" name=""N""/>")
        Assert.Contains("Ready for Scanning....", page)
        Assert.DoesNotContain("id=""VerifyDataDiv""", page)
    End Function
End Class
