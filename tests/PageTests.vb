Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Asks the site that ./site test started on 127.0.0.1:8080 for the IP Dashboard page and its
''' script library, over HTTP, as a browser would.
''' </summary>
Public Class PageTests

    Private Const Site As String = "http://127.0.0.1:8080"
    Private Const Page As String = Site & "/IP/IPDashboard.aspx"

    ''' <summary>
    ''' One shared HttpClient serves every test, and each call blocks on .Result, so each test runs
    ''' synchronously against the live site.
    ''' </summary>
    Private Shared ReadOnly Client As New HttpClient()

    ''' <summary>
    ''' These are the ids of five hidden inputs that the GET test expects to be rendered with an
    ''' empty value; the postback test sets only hdhocod and checks that hdcounter stays empty.
    ''' </summary>
    Private Shared ReadOnly HiddenFields As String() = {"hdhocod", "hdcounter", "hdblcode", "hdopdcode", "hdoutletname"}

    ''' <summary>
    ''' Lazy matching with Singleline returns the whole select element, from its opening tag to the
    ''' first closing tag after it, even across lines. It assumes name comes before id and both are
    ''' equal, and gives "" when nothing matches.
    ''' </summary>
    Private Shared Function SelectHtml(ByVal html As String, ByVal id As String) As String
        Return Regex.Match(html, "<select name=""" & id & """ id=""" & id & """.*?</select>", RegexOptions.Singleline).Value
    End Function

    ''' <summary>
    ''' [^&gt;]* keeps the search inside the tag carrying that id, so an absent field, or a value
    ''' attribute placed before the id, gives "".
    ''' </summary>
    Private Shared Function FieldValue(ByVal html As String, ByVal id As String) As String
        Return Regex.Match(html, "id=""" & id & """[^>]*value=""([^""]*)""").Groups(1).Value
    End Function

    ''' <summary>
    ''' Takes the text of the first option in that select whose first attribute is selected, for
    ''' example "Yearly" for cmbBOR on a fresh GET.
    ''' </summary>
    Private Shared Function SelectedText(ByVal html As String, ByVal id As String) As String
        Return Regex.Match(SelectHtml(html, id), "<option selected=""selected""[^>]*>([^<]*)<").Groups(1).Value
    End Function

    <Fact>
    Public Sub GetRendersTheMarkupsControlsInItsLayout()
        Dim html As String = Client.GetStringAsync(Page).Result

        ' Both period dropdowns must list Weekly, Monthly and Yearly in that order, with Yearly
        ' selected.
        For Each id As String In {"cmbBOR", "cmbIP"}
            Assert.Matches("Weekly</option>\s*<option value=""M"">Monthly</option>\s*<option selected=""selected"" value=""Y"">Yearly<", SelectHtml(html, id))
        Next
        For Each id As String In {"DdlHospital", "DdlCounter"}
            Assert.Contains("<option value=""--Select--"">--Select--</option>", SelectHtml(html, id))
        Next
        For Each id As String In HiddenFields
            Assert.Contains("<input name=""" & id & """ id=""" & id & """ type=""hidden"" value="""" />", html)
        Next
        ' The literal text between the controls comes from the string resource, in the markup's order.
        Assert.Matches(New Regex("rel=""stylesheet"" />\s*<script [^>]*src=""../js/JQueryUI.js\?v1.0""></script>\s*<script[^>]*>\s*\$\(document\).ready\(.*function btnviewfilters_dash\(\).*</script>\s*</head>", RegexOptions.Singleline), html)
        ' Each label must come before its control: Breakup Of before cmbBOR, CompareBy before
        ' cmbIP, and the hospital code label before DdlHospital.
        Assert.Matches(New Regex("</div>\s*<div id=""divjservice"".*Breakup Of\s*</td>\s*<td>\s*<select name=""cmbBOR"".*</select>\s*</td>\s*</tr>.*CompareBy\s*</td>\s*<td>\s*<select name=""cmbIP"".*</select>\s*</td>.*Hospital Code   <br />\s*</td>\s*<td>\s*<select name=""DdlHospital""", RegexOptions.Singleline), html)
    End Sub

    <Fact>
    Public Sub PostbackKeepsTheChoicesThroughTheViewState()
        Dim html As String = Client.GetStringAsync(Page).Result
        ' View state and event validation are copied from the GET, so the server can restore the
        ' page and check the posted choices.
        Dim form As New Dictionary(Of String, String) From {
            {"__VIEWSTATE", FieldValue(html, "__VIEWSTATE")},
            {"__EVENTVALIDATION", FieldValue(html, "__EVENTVALIDATION")},
            {"cmbBOR", "M"}, {"cmbIP", "W"},
            {"DdlHospital", "--Select--"}, {"DdlCounter", "--Select--"},
            {"hdhocod", "39"}}
        Dim response As HttpResponseMessage = Client.PostAsync(Page, New FormUrlEncodedContent(form)).Result
        Dim posted As String = response.Content.ReadAsStringAsync().Result

        ' The response body is the failure message, so a failed postback shows the server's page.
        Assert.True(response.IsSuccessStatusCode, posted)
        Assert.Equal("Monthly", SelectedText(posted, "cmbBOR"))
        Assert.Equal("Weekly", SelectedText(posted, "cmbIP"))
        Assert.Equal("39", FieldValue(posted, "hdhocod"))
        ' hdcounter is left out of the form, so it must come back empty.
        Assert.Equal("", FieldValue(posted, "hdcounter"))
    End Sub

    <Fact>
    Public Sub ServesJQueryAsThePagesScriptLibrary()
        ' This query string matches the script src that the head check expects.
        Dim response As HttpResponseMessage = Client.GetAsync(Site & "/js/JQueryUI.js?v1.0").Result
        Dim script As String = response.Content.ReadAsStringAsync().Result

        Assert.True(response.IsSuccessStatusCode)
        Assert.StartsWith("/*! jQuery v1.10.2 ", script)
    End Sub
End Class
