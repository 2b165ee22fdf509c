' Requests the Gynecology Summary page from the site that start.sh serves on 127.0.0.1:8080.
Public Class GynecologySummaryTests
    ''' <summary>
    ''' Each test appends its own query string to this single page address.
    ''' </summary>
    Private Const PageUrl As String = "http://127.0.0.1:8080/EMR/GynecologySummary.aspx"
    ''' <summary>
    ''' One shared client is reused by every request rather than opening a new connection per test.
    ''' </summary>
    Private Shared ReadOnly Client As New HttpClient()

    ''' <summary>
    ''' Blocks on Result and turns CRLF into LF, so the callers' patterns with \n and \s match
    ''' whatever line endings the server sends.
    ''' </summary>
    Private Shared Function GetPage(query As String, ByRef status As HttpStatusCode) As String
        Dim response = Client.GetAsync(PageUrl & "?" & query).Result
        status = response.StatusCode
        Return response.Content.ReadAsStringAsync().Result.Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' Assumes the id attribute comes directly before value; if nothing matches, the group's Value
    ''' is an empty string.
    ''' </summary>
    Private Shared Function HiddenField(page As String, name As String) As String
        Return Regex.Match(page, "id=""" & name & """ value=""([^""]*)""").Groups(1).Value
    End Function

    <Fact>
    Public Sub PageOpenedForAVisitRendersTheMarkupWithTheRequestInItsScript()
        ' Parsed in decoded form, P'1, to match what the server reads from Request, while the
        ' request below sends the apostrophe as %27.
        Dim query = HttpUtility.ParseQueryString("pt_no=P'1&visitno=V1&docode=D1&visitdate=01/12/2026&EntryFrom=OPD")
        Dim status As HttpStatusCode
        Dim page = GetPage("pt_no=P%271&visitno=V1&docode=D1&visitdate=01/12/2026&EntryFrom=OPD", status)
        Assert.Equal(HttpStatusCode.OK, status)

        ' The head's script is the markup's, each code block replaced by its value, no piece cut, doubled or moved.
        Dim markup = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "../../../../src/EMR/GynecologySummary.aspx"))
        Dim script = Regex.Match(markup, "<script type=""text/javascript"">.*?</script>", RegexOptions.Singleline).Value
        script = Regex.Replace(script, "<%=HttpUtility.JavaScriptStringEncode\(Request\(""(\w+)""\)\) %>",
                               Function(m) HttpUtility.JavaScriptStringEncode(query(m.Groups(1).Value)))
        ' Uses the invariant culture so slashes stay slashes, e.g. 01/12/2026.
        script = Regex.Replace(script, "<%=DateTime.Now.*?%>", DateTime.Now.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture))
        Assert.Contains(script, page)
        Assert.Contains("var tabvalue = ('V1');", page)
        Assert.Contains("'P\u00271'", page)

        Assert.Contains("GYNECOLOGY SUMMARY", page)
        Assert.Matches(">Date :</span><span id=""spnDate""[^>]*></span>\s*<span id=""spnDocCaption""[^>]*>\s*Doctor :</span>", page)
        Assert.Contains(">Hospital/Clinic:</span>", page)
        Assert.Matches("</div>\s*<div style=""float: left; white-space: nowrap; margin-left: 20px; position: relative;"">\s*<div id=""btNext""", page)
        Assert.Matches("Datewise Search</label>(.|\n)*<input name=""txtFrom"" id=""txtFrom"" type=""text""[^>]*/>\s*<span[^>]*>  To </span>\s*<input name=""txtTo"" id=""txtTo""[^>]*/>\s*</label>", page)
    End Sub

    <Fact>
    Public Sub PostedBackFormKeepsTheSearchDates()
        Dim status As HttpStatusCode
        Dim page = GetPage("pt_no=P1&visitno=V1", status)
        ' A postback must return the __VIEWSTATE and __EVENTVALIDATION taken from the GET,
        ' otherwise ASP.NET rejects the form.
        Dim form As New FormUrlEncodedContent(New Dictionary(Of String, String) From {
            {"__VIEWSTATE", HiddenField(page, "__VIEWSTATE")},
            {"__EVENTVALIDATION", HiddenField(page, "__EVENTVALIDATION")},
            {"txtFrom", "01/11/2026"},
            {"txtTo", "30/11/2026"}})
        Dim response = Client.PostAsync(PageUrl & "?pt_no=P1&visitno=V1", form).Result
        Dim posted = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        ' Passes only if the server writes the posted dates back into the re-rendered inputs.
        Assert.Matches("id=""txtFrom""[^>]*value=""01/11/2026""", posted)
        Assert.Matches("id=""txtTo""[^>]*value=""30/11/2026""", posted)
    End Sub
End Class
