''' <summary>
''' Talks HTTP to the dashboard served by start.sh at http://127.0.0.1:8080.
''' </summary>
Public Class DashboardTests
    Private Const PageUrl As String = "http://127.0.0.1:8080/EMR/EMRDashboard.aspx"
    Private Const Field As String = "ctl00$DoctorContentPlaceHolder$"
    Private ReadOnly Client As New HttpClient()

    Private Function Open() As String
        ' Blocks on the task with .Result, so each test runs its request synchronously. It fails
        ' straight away unless the page answers 200, and then returns the full HTML for PostBack
        ' to reuse.
        Dim response = Client.GetAsync(PageUrl).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ' The page's own view state and event validation, with the given fields, as a postback.
    Private Function PostBack(page As String, fields As Dictionary(Of String, String), Optional async As Boolean = False) As HttpResponseMessage
        For Each name In {"__VIEWSTATE", "__EVENTVALIDATION"}
            ' Copies the hidden field's value out of the page that is passed in, so every postback
            ' must use a page fetched just before it. If the input is not found, Groups(1).Value
            ' is an empty string and the field is posted empty.
            fields(name) = Regex.Match(page, "id=""" & name & """ value=""([^""]*)""").Groups(1).Value
        Next
        Dim request As New HttpRequestMessage(HttpMethod.Post, PageUrl) With {.Content = New FormUrlEncodedContent(fields)}
        ' Together with an "__ASYNCPOST" field, this header makes ScriptManager answer with a
        ' pipe-delimited partial-update delta instead of a whole page.
        If async Then request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Client.SendAsync(request).Result
    End Function

    <Fact>
    Public Sub OpenShowsTodayInTheDateScriptAndTheDashboard()
        Dim page = Open()
        ' Uses the invariant culture with a "dd/MM/yyyy" pattern, so the day and month are
        ' zero-padded whatever the server culture.
        Dim today = Date.Today.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        Assert.Contains("$('#txtFDate').val('" & today & "');", page)
        Assert.Contains("$('#txtTDate').val('" & today & "');", page)
        ' On a first request nothing has set Session("DoCode"), so the script shows it empty.
        Assert.Contains("var DoCode = '';", page)
        For Each id In {"txtFDate", "txtTDate", "ctl00_DoctorContentPlaceHolder_UpdatePanel1", "ctl00_DoctorContentPlaceHolder_divDashBoard",
                        "DivEclaimUpload", "hidLastCount", "ctl00_DoctorContentPlaceHolder_hidCurpage", "ctl00_DoctorContentPlaceHolder_btnNext",
                        "divSaveMessage", "hidden_button", "hdn_value", "hdnbtnClick", "btn_addnewrequest", "litData", "framerequest"}
            Assert.Contains("id=""" & id & """", page)
        Next
    End Sub

    <Fact>
    Public Sub AddNewRequestPostsBackTheHiddenValues()
        Dim response = PostBack(Open(), New Dictionary(Of String, String) From {
            {Field & "hdnbtnClick", "Add New Request"},
            {Field & "hdn_value", "D42|01/12/2026|16/12/2026"},
            {Field & "hdnpath", "requests/new"},
            {Field & "hidCurpage", "3"}})
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Dim page = response.Content.ReadAsStringAsync().Result
        ' hdn_value and hdnpath are matched by their bare ids, while hidCurpage carries the
        ' content placeholder prefix. Each assertion follows the id that control actually renders.
        Assert.Contains("id=""hdn_value"" type=""hidden"" value=""D42|01/12/2026|16/12/2026""", page)
        Assert.Contains("id=""hdnpath"" type=""hidden"" value=""requests/new""", page)
        Assert.Contains("id=""ctl00_DoctorContentPlaceHolder_hidCurpage"" type=""hidden"" value=""3""", page)
    End Sub

    <Fact>
    Public Sub AsyncPostBackAnswersWithThePanelOnly()
        ' The ScriptManager value has the form "panel|trigger" and names UpdatePanel1 as both the
        ' panel to refresh and the event source.
        Dim response = PostBack(Open(), New Dictionary(Of String, String) From {
            {"ctl00$ScriptManager1", Field & "UpdatePanel1|" & Field & "UpdatePanel1"},
            {"__ASYNCPOST", "true"},
            {"__EVENTTARGET", Field & "UpdatePanel1"},
            {Field & "hidCurpage", "2"}}, async:=True)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Dim delta = response.Content.ReadAsStringAsync().Result
        Assert.Contains("|updatePanel|ctl00_DoctorContentPlaceHolder_UpdatePanel1|", delta)
        Assert.Contains("id=""ctl00_DoctorContentPlaceHolder_hidCurpage"" type=""hidden"" value=""2""", delta)
        ' Because txtFDate sits outside the panel, its absence shows that only the panel's markup
        ' came back.
        Assert.DoesNotContain("txtFDate", delta)
    End Sub

    <Fact>
    Public Sub PostedMarkupIsRefused()
        Dim response = PostBack(Open(), New Dictionary(Of String, String) From {
            {Field & "hdnbtnClick", "Add New Request"},
            {Field & "hdn_banner", "<b>x</b>"}})
        ' ASP.NET request validation rejects a form value that starts with "<b" by throwing, and
        ' the unhandled exception comes back as 500.
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
    End Sub
End Class
